<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPassengerList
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
        Me.tb_print_easyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tb_print_easyTableAdapter = New ZenneRix.calvator_databaseDataSet1TableAdapters.tb_print_easyTableAdapter()
        CType(Me.calvator_databaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tb_print_easyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tb_print_easyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "ZenneRix.rptListPenumpang.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(372, 636)
        Me.ReportViewer1.TabIndex = 0
        '
        'calvator_databaseDataSet1
        '
        Me.calvator_databaseDataSet1.DataSetName = "calvator_databaseDataSet1"
        Me.calvator_databaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tb_print_easyBindingSource
        '
        Me.tb_print_easyBindingSource.DataMember = "tb_print_easy"
        Me.tb_print_easyBindingSource.DataSource = Me.calvator_databaseDataSet1
        '
        'tb_print_easyTableAdapter
        '
        Me.tb_print_easyTableAdapter.ClearBeforeFill = True
        '
        'frmPrintPassengerList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(372, 636)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPrintPassengerList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SoldeZo Fast Ferry | Print Passenger List"
        CType(Me.calvator_databaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tb_print_easyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tb_print_easyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents calvator_databaseDataSet1 As ZenneRix.calvator_databaseDataSet1
    Friend WithEvents tb_print_easyTableAdapter As ZenneRix.calvator_databaseDataSet1TableAdapters.tb_print_easyTableAdapter
End Class
