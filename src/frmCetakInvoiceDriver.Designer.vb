<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCetakInvoiceDriver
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.calvator_databaseDataSet1 = New ZenneRix.calvator_databaseDataSet1()
        Me.tb_invoice_driverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tb_invoice_driverTableAdapter = New ZenneRix.calvator_databaseDataSet1TableAdapters.tb_invoice_driverTableAdapter()
        CType(Me.calvator_databaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_invoice_driverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tb_invoice_driverBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "ZenneRix.rptReceiptDriver.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1040, 614)
        Me.ReportViewer1.TabIndex = 0
        '
        'calvator_databaseDataSet1
        '
        Me.calvator_databaseDataSet1.DataSetName = "calvator_databaseDataSet1"
        Me.calvator_databaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tb_invoice_driverBindingSource
        '
        Me.tb_invoice_driverBindingSource.DataMember = "tb_invoice_driver"
        Me.tb_invoice_driverBindingSource.DataSource = Me.calvator_databaseDataSet1
        '
        'tb_invoice_driverTableAdapter
        '
        Me.tb_invoice_driverTableAdapter.ClearBeforeFill = True
        '
        'frmCetakInvoiceDriver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 614)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmCetakInvoiceDriver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cetak Invoice Driver"
        CType(Me.calvator_databaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_invoice_driverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tb_invoice_driverBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents calvator_databaseDataSet1 As ZenneRix.calvator_databaseDataSet1
    Friend WithEvents tb_invoice_driverTableAdapter As ZenneRix.calvator_databaseDataSet1TableAdapters.tb_invoice_driverTableAdapter
End Class
