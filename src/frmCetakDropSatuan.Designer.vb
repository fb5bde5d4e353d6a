<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCetakDropSatuan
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.calvator_databaseDataSet2 = New ZenneRix.calvator_databaseDataSet2()
        Me.print_checkinReadyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.print_checkinReadyTableAdapter = New ZenneRix.calvator_databaseDataSet2TableAdapters.print_checkinReadyTableAdapter()
        CType(Me.calvator_databaseDataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.print_checkinReadyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.print_checkinReadyBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "ZenneRix.rptDropSatuan.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(428, 569)
        Me.ReportViewer1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(428, 521)
        Me.WebBrowser1.TabIndex = 1
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.SimpleButton3.Location = New System.Drawing.Point(0, 521)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(428, 48)
        Me.SimpleButton3.TabIndex = 11
        Me.SimpleButton3.Text = "Cetak"
        '
        'calvator_databaseDataSet2
        '
        Me.calvator_databaseDataSet2.DataSetName = "calvator_databaseDataSet2"
        Me.calvator_databaseDataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'print_checkinReadyBindingSource
        '
        Me.print_checkinReadyBindingSource.DataMember = "print_checkinReady"
        Me.print_checkinReadyBindingSource.DataSource = Me.calvator_databaseDataSet2
        '
        'print_checkinReadyTableAdapter
        '
        Me.print_checkinReadyTableAdapter.ClearBeforeFill = True
        '
        'frmCetakDropSatuan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 569)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmCetakDropSatuan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cetak Info DROP"
        CType(Me.calvator_databaseDataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.print_checkinReadyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents print_checkinReadyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents calvator_databaseDataSet2 As ZenneRix.calvator_databaseDataSet2
    Friend WithEvents print_checkinReadyTableAdapter As ZenneRix.calvator_databaseDataSet2TableAdapters.print_checkinReadyTableAdapter
End Class
