<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditTanggalDownPayment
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
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCetakForm = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggalBooking = New DevExpress.XtraEditors.DateEdit()
        CType(Me.dtTanggalBooking.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBooking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LabelControl10.Location = New System.Drawing.Point(15, 59)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(108, 15)
        Me.LabelControl10.TabIndex = 84
        Me.LabelControl10.Text = "Tanggal Booking"
        '
        'btnCetakForm
        '
        Me.btnCetakForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCetakForm.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakForm.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakForm.Appearance.Options.UseFont = True
        Me.btnCetakForm.Appearance.Options.UseForeColor = True
        Me.btnCetakForm.Image = My.Resources.Resources.Printer_icon_1
        Me.btnCetakForm.Location = New System.Drawing.Point(222, 83)
        Me.btnCetakForm.Name = "btnCetakForm"
        Me.btnCetakForm.Size = New System.Drawing.Size(151, 39)
        Me.btnCetakForm.TabIndex = 82
        Me.btnCetakForm.Text = "Simpan Tanggal"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(15, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(304, 17)
        Me.LabelControl1.TabIndex = 85
        Me.LabelControl1.Text = "Rubah Tanggal DownPayment (Akhir Bulan)"
        '
        'dtTanggalBooking
        '
        Me.dtTanggalBooking.EditValue = Nothing
        Me.dtTanggalBooking.Location = New System.Drawing.Point(144, 56)
        Me.dtTanggalBooking.Name = "dtTanggalBooking"
        Me.dtTanggalBooking.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.dtTanggalBooking.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalBooking.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalBooking.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalBooking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalBooking.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalBooking.Size = New System.Drawing.Size(229, 22)
        Me.dtTanggalBooking.TabIndex = 86
        '
        'frmEditTanggalDownPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 134)
        Me.Controls.Add(Me.dtTanggalBooking)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.btnCetakForm)
        Me.Name = "frmEditTanggalDownPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Edit Tanggal DownPayment"
        CType(Me.dtTanggalBooking.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBooking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCetakForm As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtTanggalBooking As DevExpress.XtraEditors.DateEdit
End Class
