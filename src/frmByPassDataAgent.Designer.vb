<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmByPassDataAgent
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
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNamaAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbNamaSales = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNamaSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.Image = My.Resources.Resources.Actions_view_calendar_month_icon
        Me.btnUpdate.Location = New System.Drawing.Point(358, 132)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(156, 39)
        Me.btnUpdate.TabIndex = 140
        Me.btnUpdate.Text = "Simpan Data Agent"
        '
        'txtNamaAgent
        '
        Me.txtNamaAgent.Location = New System.Drawing.Point(124, 76)
        Me.txtNamaAgent.Name = "txtNamaAgent"
        Me.txtNamaAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNamaAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaAgent.Properties.Appearance.Options.UseFont = True
        Me.txtNamaAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaAgent.Size = New System.Drawing.Size(390, 22)
        Me.txtNamaAgent.TabIndex = 139
        Me.txtNamaAgent.ToolTip = "Klik untuk memilih Agent"
        Me.txtNamaAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(30, 79)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl3.TabIndex = 138
        Me.LabelControl3.Text = "Nama Agent"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(19, 14)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 137
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(57, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(337, 11)
        Me.LabelControl2.TabIndex = 136
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menambahkan data Agent yg Belum Masuk Sistem"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(57, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(131, 17)
        Me.LabelControl1.TabIndex = 135
        Me.LabelControl1.Text = "ByPass Data Agent"
        '
        'cmbNamaSales
        '
        Me.cmbNamaSales.Location = New System.Drawing.Point(124, 104)
        Me.cmbNamaSales.Name = "cmbNamaSales"
        Me.cmbNamaSales.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbNamaSales.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbNamaSales.Properties.Appearance.Options.UseFont = True
        Me.cmbNamaSales.Properties.Appearance.Options.UseForeColor = True
        Me.cmbNamaSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNamaSales.Properties.Items.AddRange(New Object() {"Rina Wulandari", "Dewi Kartika Sari", "Sales Kantor", "-"})
        Me.cmbNamaSales.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNamaSales.Size = New System.Drawing.Size(390, 22)
        Me.cmbNamaSales.TabIndex = 141
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(30, 108)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl7.TabIndex = 142
        Me.LabelControl7.Text = "Nama Sales"
        '
        'frmByPassDataAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 187)
        Me.Controls.Add(Me.cmbNamaSales)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.txtNamaAgent)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmByPassDataAgent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form ByPass Data Agent"
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNamaSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNamaAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbNamaSales As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
