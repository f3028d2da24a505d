<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fRptForGurSMP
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fRptForGurSMP))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.reportDataSet = New SIPINTER.reportDataSet()
        Me.tempBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tempTableAdapter = New SIPINTER.reportDataSetTableAdapters.tempTableAdapter()
        Me.reportDataSet2 = New SIPINTER.reportDataSet2()
        Me.temp2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.temp2TableAdapter = New SIPINTER.reportDataSet2TableAdapters.temp2TableAdapter()
        Me.reportDataSet1 = New SIPINTER.reportDataSet1()
        CType(Me.reportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tempBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reportDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.temp2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reportDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFormasi"
        ReportDataSource1.Value = Me.tempBindingSource
        ReportDataSource2.Name = "dsGuru"
        ReportDataSource2.Value = Me.temp2BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "SIPINTER.rptForGurSMP.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1188, 457)
        Me.ReportViewer1.TabIndex = 3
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
        'reportDataSet2
        '
        Me.reportDataSet2.DataSetName = "reportDataSet2"
        Me.reportDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'temp2BindingSource
        '
        Me.temp2BindingSource.DataMember = "temp2"
        Me.temp2BindingSource.DataSource = Me.reportDataSet2
        '
        'temp2TableAdapter
        '
        Me.temp2TableAdapter.ClearBeforeFill = True
        '
        'reportDataSet1
        '
        Me.reportDataSet1.DataSetName = "reportDataSet1"
        Me.reportDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fRptForGurSMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 457)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fRptForGurSMP"
        CType(Me.reportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tempBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reportDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.temp2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reportDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tempBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents reportDataSet As SIPINTER.reportDataSet
    Friend WithEvents temp2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents reportDataSet2 As SIPINTER.reportDataSet2
    Friend WithEvents tempTableAdapter As SIPINTER.reportDataSetTableAdapters.tempTableAdapter
    Friend WithEvents temp2TableAdapter As SIPINTER.reportDataSet2TableAdapters.temp2TableAdapter
    Friend WithEvents reportDataSet1 As SIPINTER.reportDataSet1
End Class
