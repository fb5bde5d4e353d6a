<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCetakInvoiceFee
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.TestDataSet = New ZenneRix.TestDataSet
        Me.sysoffice_invoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.sysoffice_invoiceTableAdapter = New ZenneRix.TestDataSetTableAdapters.sysoffice_invoiceTableAdapter
        CType(Me.TestDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sysoffice_invoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.sysoffice_invoiceBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "ZenneRix.rptFeeAgentNew.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(944, 559)
        Me.ReportViewer1.TabIndex = 0
        '
        'TestDataSet
        '
        Me.TestDataSet.DataSetName = "TestDataSet"
        Me.TestDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'sysoffice_invoiceBindingSource
        '
        Me.sysoffice_invoiceBindingSource.DataMember = "sysoffice_invoice"
        Me.sysoffice_invoiceBindingSource.DataSource = Me.TestDataSet
        '
        'sysoffice_invoiceTableAdapter
        '
        Me.sysoffice_invoiceTableAdapter.ClearBeforeFill = True
        '
        'frmCetakInvoiceFee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 559)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmCetakInvoiceFee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "D'Camel Fast Ferry | Print Invoice Fee"
        CType(Me.TestDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sysoffice_invoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents sysoffice_invoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TestDataSet As ZenneRix.TestDataSet
    Friend WithEvents sysoffice_invoiceTableAdapter As ZenneRix.TestDataSetTableAdapters.sysoffice_invoiceTableAdapter
End Class
