<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilterTanggalBayarFeePiutang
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
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepartFilterAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFilterStatusPayment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFilterAgent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPaidby = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFilterStatusPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaidby.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(11, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 22
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(49, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(399, 14)
        Me.LabelControl2.TabIndex = 21
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melakukan filter tanggal bayar Fee / Piutang"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(49, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(137, 17)
        Me.LabelControl1.TabIndex = 20
        Me.LabelControl1.Text = "Filter Tanggal Bayar"
        '
        'dtDateDepartFilterAkhir
        '
        Me.dtDateDepartFilterAkhir.EditValue = Nothing
        Me.dtDateDepartFilterAkhir.Location = New System.Drawing.Point(261, 62)
        Me.dtDateDepartFilterAkhir.Name = "dtDateDepartFilterAkhir"
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilterAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilterAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilterAkhir.Properties.ReadOnly = True
        Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilterAkhir.Size = New System.Drawing.Size(120, 22)
        Me.dtDateDepartFilterAkhir.TabIndex = 32
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(114, 62)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.ReadOnly = True
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(121, 22)
        Me.dtDateDepartFilter.TabIndex = 31
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(241, 66)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl20.TabIndex = 30
        Me.LabelControl20.Text = "to"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(9, 66)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(86, 14)
        Me.LabelControl19.TabIndex = 29
        Me.LabelControl19.Text = "Tanggal Bayar"
        '
        'cmbFilterStatusPayment
        '
        Me.cmbFilterStatusPayment.EditValue = "Piutang"
        Me.cmbFilterStatusPayment.Location = New System.Drawing.Point(114, 90)
        Me.cmbFilterStatusPayment.Name = "cmbFilterStatusPayment"
        Me.cmbFilterStatusPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterStatusPayment.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterStatusPayment.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterStatusPayment.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterStatusPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterStatusPayment.Properties.Items.AddRange(New Object() {"Piutang", "Fee"})
        Me.cmbFilterStatusPayment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFilterStatusPayment.Size = New System.Drawing.Size(267, 20)
        Me.cmbFilterStatusPayment.TabIndex = 163
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl18.Location = New System.Drawing.Point(9, 92)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl18.TabIndex = 162
        Me.LabelControl18.Text = "Status Payment"
        '
        'cmbFilterAgent
        '
        Me.cmbFilterAgent.Location = New System.Drawing.Point(114, 116)
        Me.cmbFilterAgent.Name = "cmbFilterAgent"
        Me.cmbFilterAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterAgent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterAgent.Properties.Items.AddRange(New Object() {"-"})
        Me.cmbFilterAgent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFilterAgent.Size = New System.Drawing.Size(267, 20)
        Me.cmbFilterAgent.TabIndex = 165
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl14.Location = New System.Drawing.Point(9, 118)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl14.TabIndex = 164
        Me.LabelControl14.Text = "Filter Agent"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(387, 118)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(93, 44)
        Me.SimpleButton6.TabIndex = 166
        Me.SimpleButton6.Text = "Proses"
        '
        'txtPaidby
        '
        Me.txtPaidby.Location = New System.Drawing.Point(114, 140)
        Me.txtPaidby.Name = "txtPaidby"
        Me.txtPaidby.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPaidby.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaidby.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPaidby.Properties.Appearance.Options.UseBackColor = True
        Me.txtPaidby.Properties.Appearance.Options.UseFont = True
        Me.txtPaidby.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaidby.Size = New System.Drawing.Size(267, 22)
        Me.txtPaidby.TabIndex = 168
        Me.txtPaidby.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(9, 143)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(45, 14)
        Me.LabelControl12.TabIndex = 167
        Me.LabelControl12.Text = "Paid By"
        '
        'frmFilterTanggalBayarFeePiutang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(488, 172)
        Me.Controls.Add(Me.txtPaidby)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.cmbFilterAgent)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.cmbFilterStatusPayment)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.dtDateDepartFilterAkhir)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmFilterTanggalBayarFeePiutang"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Filter Tanggal Pembayaran Fee / Piutang"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFilterStatusPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaidby.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepartFilterAkhir As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFilterStatusPayment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbFilterAgent As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPaidby As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
