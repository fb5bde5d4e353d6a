<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaDinamis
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
        Me.cmbKeteranganBase = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLokasi = New DevExpress.XtraEditors.TextEdit()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtharga = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnRefrsh = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cmbKeteranganBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLokasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtharga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbKeteranganBase
        '
        Me.cmbKeteranganBase.Location = New System.Drawing.Point(136, 114)
        Me.cmbKeteranganBase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbKeteranganBase.Name = "cmbKeteranganBase"
        Me.cmbKeteranganBase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbKeteranganBase.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbKeteranganBase.Properties.Appearance.Options.UseFont = True
        Me.cmbKeteranganBase.Properties.Appearance.Options.UseForeColor = True
        Me.cmbKeteranganBase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKeteranganBase.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbKeteranganBase.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbKeteranganBase.Size = New System.Drawing.Size(585, 28)
        Me.cmbKeteranganBase.TabIndex = 59
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(21, 119)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl8.TabIndex = 58
        Me.LabelControl8.Text = "Lokasi"
        '
        'txtLokasi
        '
        Me.txtLokasi.Location = New System.Drawing.Point(136, 80)
        Me.txtLokasi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLokasi.Name = "txtLokasi"
        Me.txtLokasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtLokasi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLokasi.Properties.Appearance.Options.UseFont = True
        Me.txtLokasi.Properties.Appearance.Options.UseForeColor = True
        Me.txtLokasi.Size = New System.Drawing.Size(259, 28)
        Me.txtLokasi.TabIndex = 57
        Me.txtLokasi.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtID
        '
        Me.txtID.EditValue = "OTOMATIS"
        Me.txtID.Location = New System.Drawing.Point(558, 44)
        Me.txtID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Size = New System.Drawing.Size(163, 28)
        Me.txtID.TabIndex = 56
        Me.txtID.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.btnSave
        Me.SimpleButton3.Location = New System.Drawing.Point(727, 83)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 59)
        Me.SimpleButton3.TabIndex = 55
        Me.SimpleButton3.Text = "Simpan"
        '
        'txtharga
        '
        Me.txtharga.Location = New System.Drawing.Point(532, 80)
        Me.txtharga.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtharga.Name = "txtharga"
        Me.txtharga.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtharga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtharga.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtharga.Properties.Appearance.Options.UseBackColor = True
        Me.txtharga.Properties.Appearance.Options.UseFont = True
        Me.txtharga.Properties.Appearance.Options.UseForeColor = True
        Me.txtharga.Size = New System.Drawing.Size(189, 26)
        Me.txtharga.TabIndex = 49
        Me.txtharga.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(460, 84)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl6.TabIndex = 54
        Me.LabelControl6.Text = "Harga"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(21, 84)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl7.TabIndex = 53
        Me.LabelControl7.Text = "Nama Lokasi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(11, 14)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 52
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(55, 36)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(450, 18)
        Me.LabelControl2.TabIndex = 51
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menambahkan data Area / Lokasi Extra"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(55, 13)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(188, 21)
        Me.LabelControl1.TabIndex = 50
        Me.LabelControl1.Text = "Manajemen Data Area"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(21, 159)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1135, 416)
        Me.GridData.TabIndex = 60
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'btnRefrsh
        '
        Me.btnRefrsh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefrsh.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnRefrsh.Appearance.Options.UseFont = True
        Me.btnRefrsh.Appearance.Options.UseForeColor = True
        Me.btnRefrsh.Image = My.Resources.Resources.switch_on_icon
        Me.btnRefrsh.Location = New System.Drawing.Point(833, 83)
        Me.btnRefrsh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRefrsh.Name = "btnRefrsh"
        Me.btnRefrsh.Size = New System.Drawing.Size(100, 59)
        Me.btnRefrsh.TabIndex = 61
        Me.btnRefrsh.Text = "Refresh"
        '
        'frmAreaDinamis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1180, 588)
        Me.Controls.Add(Me.btnRefrsh)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.cmbKeteranganBase)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtLokasi)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.txtharga)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmAreaDinamis"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Area Dinamis"
        CType(Me.cmbKeteranganBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLokasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtharga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbKeteranganBase As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLokasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtharga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRefrsh As DevExpress.XtraEditors.SimpleButton
End Class
