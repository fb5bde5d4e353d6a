<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReprintInvoice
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
        Me.btnVerifikasi = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNomerInvoice = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtNomerInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnVerifikasi
        '
        Me.btnVerifikasi.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVerifikasi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVerifikasi.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnVerifikasi.Appearance.Options.UseFont = True
        Me.btnVerifikasi.Appearance.Options.UseForeColor = True
        Me.btnVerifikasi.Image = My.Resources.Resources.app
        Me.btnVerifikasi.Location = New System.Drawing.Point(253, 109)
        Me.btnVerifikasi.Name = "btnVerifikasi"
        Me.btnVerifikasi.Size = New System.Drawing.Size(99, 39)
        Me.btnVerifikasi.TabIndex = 73
        Me.btnVerifikasi.Text = "Print"
        '
        'txtNomerInvoice
        '
        Me.txtNomerInvoice.Location = New System.Drawing.Point(130, 81)
        Me.txtNomerInvoice.Name = "txtNomerInvoice"
        Me.txtNomerInvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNomerInvoice.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNomerInvoice.Properties.Appearance.Options.UseFont = True
        Me.txtNomerInvoice.Properties.Appearance.Options.UseForeColor = True
        Me.txtNomerInvoice.Size = New System.Drawing.Size(222, 22)
        Me.txtNomerInvoice.TabIndex = 72
        Me.txtNomerInvoice.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(29, 85)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl8.TabIndex = 76
        Me.LabelControl8.Text = "Nomer Invoice"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.Help_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(20, 16)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 75
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(58, 24)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(155, 17)
        Me.LabelControl1.TabIndex = 74
        Me.LabelControl1.Text = "Accounting / Collector"
        '
        'frmReprintInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(373, 164)
        Me.Controls.Add(Me.btnVerifikasi)
        Me.Controls.Add(Me.txtNomerInvoice)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmReprintInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Re Print Invoice"
        CType(Me.txtNomerInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnVerifikasi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNomerInvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
