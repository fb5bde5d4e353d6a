<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckinProblem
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
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.cmbTimeDepartFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.btnTambahAgent = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(60, 84)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(110, 22)
        Me.dtDateDepartFilter.TabIndex = 55
        '
        'cmbTimeDepartFilter
        '
        Me.cmbTimeDepartFilter.Location = New System.Drawing.Point(256, 84)
        Me.cmbTimeDepartFilter.Name = "cmbTimeDepartFilter"
        Me.cmbTimeDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepartFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbTimeDepartFilter.Size = New System.Drawing.Size(106, 22)
        Me.cmbTimeDepartFilter.TabIndex = 56
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(176, 88)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl20.TabIndex = 54
        Me.LabelControl20.Text = "Time Depart"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(25, 88)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 53
        Me.LabelControl19.Text = "Date"
        '
        'btnTambahAgent
        '
        Me.btnTambahAgent.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTambahAgent.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnTambahAgent.Appearance.Options.UseFont = True
        Me.btnTambahAgent.Appearance.Options.UseForeColor = True
        Me.btnTambahAgent.Image = My.Resources.Resources.telegram_icon
        Me.btnTambahAgent.Location = New System.Drawing.Point(256, 112)
        Me.btnTambahAgent.Name = "btnTambahAgent"
        Me.btnTambahAgent.Size = New System.Drawing.Size(108, 39)
        Me.btnTambahAgent.TabIndex = 52
        Me.btnTambahAgent.Text = "Simpan"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 23)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 51
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(50, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(244, 13)
        Me.LabelControl2.TabIndex = 50
        Me.LabelControl2.Text = "Digunakan jika ada data checkin yang belum masuk"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(50, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(180, 17)
        Me.LabelControl1.TabIndex = 49
        Me.LabelControl1.Text = "Simpan Ulang Checkin List"
        '
        'frmCheckinProblem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 161)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.cmbTimeDepartFilter)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.btnTambahAgent)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmCheckinProblem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Resave Checkin List"
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cmbTimeDepartFilter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnTambahAgent As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
End Class
