<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCancellationCheckin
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
        Me.btnSimpanCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbPaymentTypeCheckin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomerTiket = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBookingDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNominalRefund = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.cmbPaymentTypeCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomerTiket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBookingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalRefund.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSimpanCancel
        '
        Me.btnSimpanCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanCancel.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanCancel.Appearance.Options.UseFont = True
        Me.btnSimpanCancel.Appearance.Options.UseForeColor = True
        Me.btnSimpanCancel.Image = My.Resources.Resources.Actions_user_group_delete_icon
        Me.btnSimpanCancel.Location = New System.Drawing.Point(238, 192)
        Me.btnSimpanCancel.Name = "btnSimpanCancel"
        Me.btnSimpanCancel.Size = New System.Drawing.Size(144, 52)
        Me.btnSimpanCancel.TabIndex = 84
        Me.btnSimpanCancel.Text = "Simpan Refund"
        '
        'cmbPaymentTypeCheckin
        '
        Me.cmbPaymentTypeCheckin.EditValue = "Tipe payment pas checkin"
        Me.cmbPaymentTypeCheckin.Enabled = False
        Me.cmbPaymentTypeCheckin.Location = New System.Drawing.Point(133, 147)
        Me.cmbPaymentTypeCheckin.Name = "cmbPaymentTypeCheckin"
        Me.cmbPaymentTypeCheckin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPaymentTypeCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPaymentTypeCheckin.Properties.Appearance.Options.UseFont = True
        Me.cmbPaymentTypeCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPaymentTypeCheckin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaymentTypeCheckin.Size = New System.Drawing.Size(446, 22)
        Me.cmbPaymentTypeCheckin.TabIndex = 79
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl48.Location = New System.Drawing.Point(23, 150)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl48.TabIndex = 78
        Me.LabelControl48.Text = "Keterangan"
        '
        'txtAgent
        '
        Me.txtAgent.Location = New System.Drawing.Point(133, 119)
        Me.txtAgent.Name = "txtAgent"
        Me.txtAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAgent.Properties.Appearance.Options.UseFont = True
        Me.txtAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtAgent.Properties.ReadOnly = True
        Me.txtAgent.Size = New System.Drawing.Size(160, 22)
        Me.txtAgent.TabIndex = 75
        Me.txtAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(23, 123)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl7.TabIndex = 74
        Me.LabelControl7.Text = "Agent"
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(411, 91)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTime.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTime.Properties.Appearance.Options.UseFont = True
        Me.txtTime.Properties.Appearance.Options.UseForeColor = True
        Me.txtTime.Properties.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(168, 22)
        Me.txtTime.TabIndex = 73
        Me.txtTime.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(309, 95)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl4.TabIndex = 72
        Me.LabelControl4.Text = "Time"
        '
        'txtDepart
        '
        Me.txtDepart.Location = New System.Drawing.Point(133, 91)
        Me.txtDepart.Name = "txtDepart"
        Me.txtDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDepart.Properties.Appearance.Options.UseFont = True
        Me.txtDepart.Properties.Appearance.Options.UseForeColor = True
        Me.txtDepart.Properties.ReadOnly = True
        Me.txtDepart.Size = New System.Drawing.Size(160, 22)
        Me.txtDepart.TabIndex = 71
        Me.txtDepart.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(23, 95)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 14)
        Me.LabelControl5.TabIndex = 70
        Me.LabelControl5.Text = "Depart"
        '
        'txtNomerTiket
        '
        Me.txtNomerTiket.Location = New System.Drawing.Point(411, 63)
        Me.txtNomerTiket.Name = "txtNomerTiket"
        Me.txtNomerTiket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNomerTiket.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNomerTiket.Properties.Appearance.Options.UseFont = True
        Me.txtNomerTiket.Properties.Appearance.Options.UseForeColor = True
        Me.txtNomerTiket.Properties.ReadOnly = True
        Me.txtNomerTiket.Size = New System.Drawing.Size(168, 22)
        Me.txtNomerTiket.TabIndex = 69
        Me.txtNomerTiket.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(309, 67)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl3.TabIndex = 68
        Me.LabelControl3.Text = "Nomer Tiket"
        '
        'txtBookingDate
        '
        Me.txtBookingDate.Location = New System.Drawing.Point(133, 63)
        Me.txtBookingDate.Name = "txtBookingDate"
        Me.txtBookingDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtBookingDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBookingDate.Properties.Appearance.Options.UseFont = True
        Me.txtBookingDate.Properties.Appearance.Options.UseForeColor = True
        Me.txtBookingDate.Properties.ReadOnly = True
        Me.txtBookingDate.Size = New System.Drawing.Size(160, 22)
        Me.txtBookingDate.TabIndex = 67
        Me.txtBookingDate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl45.Location = New System.Drawing.Point(23, 67)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl45.TabIndex = 66
        Me.LabelControl45.Text = "Booking Date"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.Actions_user_group_delete_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(19, 14)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 65
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(57, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(427, 14)
        Me.LabelControl2.TabIndex = 64
        Me.LabelControl2.Text = "Halaman ini digunakan untuk proses cancel booking, baik dari transaksi Chekcin"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(57, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(377, 17)
        Me.LabelControl1.TabIndex = 63
        Me.LabelControl1.Text = "Refund Checkin (hanya bisa dilakukan oleh Supervisor)"
        '
        'txtNominalRefund
        '
        Me.txtNominalRefund.Location = New System.Drawing.Point(411, 119)
        Me.txtNominalRefund.Name = "txtNominalRefund"
        Me.txtNominalRefund.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalRefund.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtNominalRefund.Properties.Appearance.Options.UseFont = True
        Me.txtNominalRefund.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalRefund.Properties.ReadOnly = True
        Me.txtNominalRefund.Size = New System.Drawing.Size(168, 22)
        Me.txtNominalRefund.TabIndex = 86
        Me.txtNominalRefund.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl6.Location = New System.Drawing.Point(309, 123)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(97, 14)
        Me.LabelControl6.TabIndex = 85
        Me.LabelControl6.Text = "Nominal Refund"
        '
        'frmCancellationCheckin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 257)
        Me.Controls.Add(Me.txtNominalRefund)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.btnSimpanCancel)
        Me.Controls.Add(Me.cmbPaymentTypeCheckin)
        Me.Controls.Add(Me.LabelControl48)
        Me.Controls.Add(Me.txtAgent)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtDepart)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtNomerTiket)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtBookingDate)
        Me.Controls.Add(Me.LabelControl45)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.KeyPreview = True
        Me.Name = "frmCancellationCheckin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Cancellation Checkin (Force Major)"
        CType(Me.cmbPaymentTypeCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomerTiket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBookingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalRefund.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSimpanCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbPaymentTypeCheckin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNomerTiket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBookingDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNominalRefund As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
End Class
