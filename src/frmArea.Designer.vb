<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArea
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
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPickupPagi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtharga = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLokasi = New DevExpress.XtraEditors.TextEdit()
        Me.txtPickupSiang = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPickupSore = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbKeteranganBase = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPickupPagi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtharga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLokasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPickupSiang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPickupSore.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKeteranganBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtID
        '
        Me.txtID.EditValue = "OTOMATIS"
        Me.txtID.Location = New System.Drawing.Point(822, 87)
        Me.txtID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Size = New System.Drawing.Size(163, 28)
        Me.txtID.TabIndex = 40
        Me.txtID.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.btnSave
        Me.SimpleButton3.Location = New System.Drawing.Point(1060, 129)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton3.TabIndex = 39
        Me.SimpleButton3.Text = "Simpan"
        '
        'txtPickupPagi
        '
        Me.txtPickupPagi.Location = New System.Drawing.Point(167, 114)
        Me.txtPickupPagi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPickupPagi.Name = "txtPickupPagi"
        Me.txtPickupPagi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPickupPagi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPickupPagi.Properties.Appearance.Options.UseFont = True
        Me.txtPickupPagi.Properties.Appearance.Options.UseForeColor = True
        Me.txtPickupPagi.Size = New System.Drawing.Size(231, 28)
        Me.txtPickupPagi.TabIndex = 31
        Me.txtPickupPagi.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(24, 119)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl3.TabIndex = 38
        Me.LabelControl3.Text = "Pickup Pagi"
        '
        'txtharga
        '
        Me.txtharga.Location = New System.Drawing.Point(535, 82)
        Me.txtharga.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtharga.Name = "txtharga"
        Me.txtharga.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtharga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtharga.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtharga.Properties.Appearance.Options.UseBackColor = True
        Me.txtharga.Properties.Appearance.Options.UseFont = True
        Me.txtharga.Properties.Appearance.Options.UseForeColor = True
        Me.txtharga.Size = New System.Drawing.Size(189, 26)
        Me.txtharga.TabIndex = 30
        Me.txtharga.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(429, 87)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl6.TabIndex = 37
        Me.LabelControl6.Text = "Harga"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(24, 86)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl7.TabIndex = 36
        Me.LabelControl7.Text = "Nama Lokasi"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(14, 185)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1149, 380)
        Me.GridData.TabIndex = 32
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 16)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 35
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 38)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(450, 18)
        Me.LabelControl2.TabIndex = 34
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menambahkan data Area / Lokasi Extra"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 15)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(188, 21)
        Me.LabelControl1.TabIndex = 33
        Me.LabelControl1.Text = "Manajemen Data Area"
        '
        'txtLokasi
        '
        Me.txtLokasi.Location = New System.Drawing.Point(167, 82)
        Me.txtLokasi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLokasi.Name = "txtLokasi"
        Me.txtLokasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtLokasi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLokasi.Properties.Appearance.Options.UseFont = True
        Me.txtLokasi.Properties.Appearance.Options.UseForeColor = True
        Me.txtLokasi.Size = New System.Drawing.Size(231, 28)
        Me.txtLokasi.TabIndex = 41
        Me.txtLokasi.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPickupSiang
        '
        Me.txtPickupSiang.Location = New System.Drawing.Point(535, 114)
        Me.txtPickupSiang.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPickupSiang.Name = "txtPickupSiang"
        Me.txtPickupSiang.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPickupSiang.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPickupSiang.Properties.Appearance.Options.UseFont = True
        Me.txtPickupSiang.Properties.Appearance.Options.UseForeColor = True
        Me.txtPickupSiang.Size = New System.Drawing.Size(189, 28)
        Me.txtPickupSiang.TabIndex = 42
        Me.txtPickupSiang.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(429, 121)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl4.TabIndex = 43
        Me.LabelControl4.Text = "Pickup Siang"
        '
        'txtPickupSore
        '
        Me.txtPickupSore.Location = New System.Drawing.Point(822, 117)
        Me.txtPickupSore.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPickupSore.Name = "txtPickupSore"
        Me.txtPickupSore.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPickupSore.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPickupSore.Properties.Appearance.Options.UseFont = True
        Me.txtPickupSore.Properties.Appearance.Options.UseForeColor = True
        Me.txtPickupSore.Size = New System.Drawing.Size(231, 28)
        Me.txtPickupSore.TabIndex = 44
        Me.txtPickupSore.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(731, 122)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(89, 18)
        Me.LabelControl5.TabIndex = 45
        Me.LabelControl5.Text = "Pickup Sore"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(24, 154)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl8.TabIndex = 47
        Me.LabelControl8.Text = "Lokasi"
        '
        'cmbKeteranganBase
        '
        Me.cmbKeteranganBase.Location = New System.Drawing.Point(167, 149)
        Me.cmbKeteranganBase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbKeteranganBase.Name = "cmbKeteranganBase"
        Me.cmbKeteranganBase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbKeteranganBase.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbKeteranganBase.Properties.Appearance.Options.UseFont = True
        Me.cmbKeteranganBase.Properties.Appearance.Options.UseForeColor = True
        Me.cmbKeteranganBase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKeteranganBase.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan", "Nusa Penida", "Gili"})
        Me.cmbKeteranganBase.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbKeteranganBase.Size = New System.Drawing.Size(887, 28)
        Me.cmbKeteranganBase.TabIndex = 48
        '
        'frmArea
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1177, 578)
        Me.Controls.Add(Me.cmbKeteranganBase)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtPickupSore)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtPickupSiang)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtLokasi)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.txtPickupPagi)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtharga)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmArea"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Lokasi / Area"
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPickupPagi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtharga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLokasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPickupSiang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPickupSore.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKeteranganBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPickupPagi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtharga As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLokasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPickupSiang As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPickupSore As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbKeteranganBase As DevExpress.XtraEditors.ComboBoxEdit
End Class
