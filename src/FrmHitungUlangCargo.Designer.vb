<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHitungUlangCargo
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
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbTimeDepartFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridData.Location = New System.Drawing.Point(12, 86)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(882, 416)
        Me.GridData.TabIndex = 40
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 7)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 43
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(50, 25)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(362, 14)
        Me.LabelControl2.TabIndex = 42
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menghitung ulang pendapatan Cargo"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(50, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(223, 17)
        Me.LabelControl1.TabIndex = 41
        Me.LabelControl1.Text = "Hitung Ulang Pendapatan Cargo"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Red
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = My.Resources.Resources.Actions_view_calendar_month_icon
        Me.SimpleButton4.Location = New System.Drawing.Point(768, 50)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(126, 28)
        Me.SimpleButton4.TabIndex = 95
        Me.SimpleButton4.Text = "Hitung Ulang"
        '
        'cmbTimeDepartFilter
        '
        Me.cmbTimeDepartFilter.EditValue = "All"
        Me.cmbTimeDepartFilter.Location = New System.Drawing.Point(220, 56)
        Me.cmbTimeDepartFilter.Name = "cmbTimeDepartFilter"
        Me.cmbTimeDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepartFilter.Properties.Items.AddRange(New Object() {"All", "08:30", "09:30", "12:30", "13:30", "16:00", "17:00"})
        Me.cmbTimeDepartFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepartFilter.Size = New System.Drawing.Size(76, 22)
        Me.cmbTimeDepartFilter.TabIndex = 94
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(186, 60)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl3.TabIndex = 93
        Me.LabelControl3.Text = "Time"
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(51, 56)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(121, 22)
        Me.dtDateDepartFilter.TabIndex = 92
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(13, 60)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 91
        Me.LabelControl19.Text = "Date"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(676, 50)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(86, 28)
        Me.SimpleButton3.TabIndex = 90
        Me.SimpleButton3.Text = "Refresh"
        '
        'frmHitungUlangCargo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(906, 506)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.cmbTimeDepartFilter)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmHitungUlangCargo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hitung Ulang Pendapatan Cargo"
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbTimeDepartFilter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class
