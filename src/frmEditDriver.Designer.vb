<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditDriver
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDriverDropOffDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtDriverPinPoinDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dtDateDepart = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDropOffDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPinPoinPickupDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAdaReturn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtDriverDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDriverPinPoinDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPinPoinPickupDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAdaReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.car_blue_icon_ck
        Me.PictureEdit1.Location = New System.Drawing.Point(15, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 12
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(53, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(400, 14)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melakukan edit driver dari transaksi Check-In"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(53, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 17)
        Me.LabelControl1.TabIndex = 10
        Me.LabelControl1.Text = "Edit Driver"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.SimpleButton1)
        Me.GroupControl3.Controls.Add(Me.txtDriverDropOffDepart)
        Me.GroupControl3.Controls.Add(Me.txtDriverPinPoinDepart)
        Me.GroupControl3.Controls.Add(Me.dtDateDepart)
        Me.GroupControl3.Controls.Add(Me.LabelControl23)
        Me.GroupControl3.Controls.Add(Me.cmbDropOffDepart)
        Me.GroupControl3.Controls.Add(Me.LabelControl24)
        Me.GroupControl3.Controls.Add(Me.LabelControl22)
        Me.GroupControl3.Controls.Add(Me.cmbPinPoinPickupDepart)
        Me.GroupControl3.Controls.Add(Me.LabelControl21)
        Me.GroupControl3.Controls.Add(Me.cmbTimeDepart)
        Me.GroupControl3.Controls.Add(Me.LabelControl20)
        Me.GroupControl3.Controls.Add(Me.LabelControl19)
        Me.GroupControl3.Controls.Add(Me.cmbAdaReturn)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.cmbDepart)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Location = New System.Drawing.Point(15, 58)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(661, 206)
        Me.GroupControl3.TabIndex = 13
        Me.GroupControl3.Text = "Depart Info"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(282, 162)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(120, 39)
        Me.SimpleButton1.TabIndex = 53
        Me.SimpleButton1.Text = "Update Data"
        '
        'txtDriverDropOffDepart
        '
        Me.txtDriverDropOffDepart.Location = New System.Drawing.Point(449, 122)
        Me.txtDriverDropOffDepart.Name = "txtDriverDropOffDepart"
        Me.txtDriverDropOffDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDriverDropOffDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDriverDropOffDepart.Properties.Appearance.Options.UseFont = True
        Me.txtDriverDropOffDepart.Properties.Appearance.Options.UseForeColor = True
        Me.txtDriverDropOffDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDriverDropOffDepart.Size = New System.Drawing.Size(198, 22)
        Me.txtDriverDropOffDepart.TabIndex = 28
        '
        'txtDriverPinPoinDepart
        '
        Me.txtDriverPinPoinDepart.Location = New System.Drawing.Point(449, 94)
        Me.txtDriverPinPoinDepart.Name = "txtDriverPinPoinDepart"
        Me.txtDriverPinPoinDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDriverPinPoinDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDriverPinPoinDepart.Properties.Appearance.Options.UseFont = True
        Me.txtDriverPinPoinDepart.Properties.Appearance.Options.UseForeColor = True
        Me.txtDriverPinPoinDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDriverPinPoinDepart.Size = New System.Drawing.Size(198, 22)
        Me.txtDriverPinPoinDepart.TabIndex = 27
        '
        'dtDateDepart
        '
        Me.dtDateDepart.EditValue = Nothing
        Me.dtDateDepart.Enabled = False
        Me.dtDateDepart.Location = New System.Drawing.Point(131, 66)
        Me.dtDateDepart.Name = "dtDateDepart"
        Me.dtDateDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepart.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepart.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepart.Size = New System.Drawing.Size(214, 22)
        Me.dtDateDepart.TabIndex = 17
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl23.Location = New System.Drawing.Point(366, 127)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl23.TabIndex = 24
        Me.LabelControl23.Text = "Driver"
        '
        'cmbDropOffDepart
        '
        Me.cmbDropOffDepart.Enabled = False
        Me.cmbDropOffDepart.Location = New System.Drawing.Point(131, 122)
        Me.cmbDropOffDepart.Name = "cmbDropOffDepart"
        Me.cmbDropOffDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDropOffDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDropOffDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDropOffDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDropOffDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDropOffDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDropOffDepart.Size = New System.Drawing.Size(214, 22)
        Me.cmbDropOffDepart.TabIndex = 21
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl24.Location = New System.Drawing.Point(23, 126)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl24.TabIndex = 22
        Me.LabelControl24.Text = "Drop-off"
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl22.Location = New System.Drawing.Point(366, 99)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl22.TabIndex = 20
        Me.LabelControl22.Text = "Driver"
        '
        'cmbPinPoinPickupDepart
        '
        Me.cmbPinPoinPickupDepart.Enabled = False
        Me.cmbPinPoinPickupDepart.Location = New System.Drawing.Point(131, 94)
        Me.cmbPinPoinPickupDepart.Name = "cmbPinPoinPickupDepart"
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPinPoinPickupDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPinPoinPickupDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPinPoinPickupDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPinPoinPickupDepart.Size = New System.Drawing.Size(214, 22)
        Me.cmbPinPoinPickupDepart.TabIndex = 19
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl21.Location = New System.Drawing.Point(23, 98)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(101, 14)
        Me.LabelControl21.TabIndex = 18
        Me.LabelControl21.Text = "Pin-point Pickup"
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Enabled = False
        Me.cmbTimeDepart.Location = New System.Drawing.Point(449, 67)
        Me.cmbTimeDepart.Name = "cmbTimeDepart"
        Me.cmbTimeDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepart.Size = New System.Drawing.Size(198, 22)
        Me.cmbTimeDepart.TabIndex = 18
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(366, 71)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl20.TabIndex = 16
        Me.LabelControl20.Text = "Time Depart"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(23, 70)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 14
        Me.LabelControl19.Text = "Date"
        '
        'cmbAdaReturn
        '
        Me.cmbAdaReturn.Enabled = False
        Me.cmbAdaReturn.Location = New System.Drawing.Point(449, 39)
        Me.cmbAdaReturn.Name = "cmbAdaReturn"
        Me.cmbAdaReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAdaReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAdaReturn.Properties.Appearance.Options.UseFont = True
        Me.cmbAdaReturn.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAdaReturn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdaReturn.Properties.Items.AddRange(New Object() {"YA", "TIDAK"})
        Me.cmbAdaReturn.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAdaReturn.Size = New System.Drawing.Size(198, 22)
        Me.cmbAdaReturn.TabIndex = 16
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl18.Location = New System.Drawing.Point(366, 43)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(77, 14)
        Me.LabelControl18.TabIndex = 12
        Me.LabelControl18.Text = "Return Trip?"
        '
        'cmbDepart
        '
        Me.cmbDepart.Enabled = False
        Me.cmbDepart.Location = New System.Drawing.Point(131, 38)
        Me.cmbDepart.Name = "cmbDepart"
        Me.cmbDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepart.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepart.Size = New System.Drawing.Size(214, 22)
        Me.cmbDepart.TabIndex = 15
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(23, 42)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl15.TabIndex = 10
        Me.LabelControl15.Text = "Departure"
        '
        'frmEditDriver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(695, 276)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.KeyPreview = True
        Me.Name = "frmEditDriver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Edit Driver"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtDriverDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDriverPinPoinDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPinPoinPickupDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAdaReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDriverDropOffDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtDriverPinPoinDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDropOffDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPinPoinPickupDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTimeDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAdaReturn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
