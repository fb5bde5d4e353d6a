<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTambahDataHotel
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
        Me.txtNamaHotel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLink = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.cmbLokasi = New DevExpress.XtraEditors.TextEdit()
        Me.txtHP = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnHapus = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNotif = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaHotel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbLokasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(14, 178)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1028, 385)
        Me.GridData.TabIndex = 6
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 15)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 19
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 37)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(591, 18)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menambahkan data Hotels atau Lokasi dalam sebuah wila" & _
            "yah"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 14)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(284, 21)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Form Tambah Lokasi Hotel / Villa"
        '
        'txtNamaHotel
        '
        Me.txtNamaHotel.Location = New System.Drawing.Point(506, 81)
        Me.txtNamaHotel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNamaHotel.Name = "txtNamaHotel"
        Me.txtNamaHotel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNamaHotel.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaHotel.Properties.Appearance.Options.UseFont = True
        Me.txtNamaHotel.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaHotel.Size = New System.Drawing.Size(218, 28)
        Me.txtNamaHotel.TabIndex = 2
        Me.txtNamaHotel.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(24, 85)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl7.TabIndex = 23
        Me.LabelControl7.Text = "Lokasi"
        '
        'txtLink
        '
        Me.txtLink.Location = New System.Drawing.Point(167, 113)
        Me.txtLink.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLink.Name = "txtLink"
        Me.txtLink.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtLink.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLink.Properties.Appearance.Options.UseFont = True
        Me.txtLink.Properties.Appearance.Options.UseForeColor = True
        Me.txtLink.Size = New System.Drawing.Size(558, 28)
        Me.txtLink.TabIndex = 3
        Me.txtLink.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(24, 118)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Link Lokasi Hotel"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = Global.ZenneRix.My.Resources.Resources.btnSave
        Me.SimpleButton3.Location = New System.Drawing.Point(839, 117)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton3.TabIndex = 5
        Me.SimpleButton3.Text = "Simpan"
        '
        'txtID
        '
        Me.txtID.EditValue = "OTOMATIS"
        Me.txtID.Location = New System.Drawing.Point(878, 13)
        Me.txtID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Size = New System.Drawing.Size(163, 28)
        Me.txtID.TabIndex = 28
        Me.txtID.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'cmbLokasi
        '
        Me.cmbLokasi.Location = New System.Drawing.Point(167, 81)
        Me.cmbLokasi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbLokasi.Name = "cmbLokasi"
        Me.cmbLokasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbLokasi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbLokasi.Properties.Appearance.Options.UseFont = True
        Me.cmbLokasi.Properties.Appearance.Options.UseForeColor = True
        Me.cmbLokasi.Properties.ReadOnly = True
        Me.cmbLokasi.Size = New System.Drawing.Size(231, 28)
        Me.cmbLokasi.TabIndex = 1
        Me.cmbLokasi.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtHP
        '
        Me.txtHP.Location = New System.Drawing.Point(167, 144)
        Me.txtHP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHP.Name = "txtHP"
        Me.txtHP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHP.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHP.Properties.Appearance.Options.UseFont = True
        Me.txtHP.Properties.Appearance.Options.UseForeColor = True
        Me.txtHP.Size = New System.Drawing.Size(558, 28)
        Me.txtHP.TabIndex = 4
        Me.txtHP.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(24, 149)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl4.TabIndex = 31
        Me.LabelControl4.Text = "Homer Telpon"
        '
        'btnHapus
        '
        Me.btnHapus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHapus.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnHapus.Appearance.Options.UseFont = True
        Me.btnHapus.Appearance.Options.UseForeColor = True
        Me.btnHapus.Image = Global.ZenneRix.My.Resources.Resources.btnDelete
        Me.btnHapus.Location = New System.Drawing.Point(946, 117)
        Me.btnHapus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnHapus.Name = "btnHapus"
        Me.btnHapus.Size = New System.Drawing.Size(95, 48)
        Me.btnHapus.TabIndex = 32
        Me.btnHapus.Text = "Hide"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = Global.ZenneRix.My.Resources.Resources.switch_on_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(731, 117)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton1.TabIndex = 33
        Me.SimpleButton1.Text = "Refresh"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(404, 84)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl6.TabIndex = 24
        Me.LabelControl6.Text = "Nama Hotel"
        '
        'lblNotif
        '
        Me.lblNotif.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotif.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblNotif.Location = New System.Drawing.Point(731, 85)
        Me.lblNotif.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNotif.Name = "lblNotif"
        Me.lblNotif.Size = New System.Drawing.Size(0, 18)
        Me.lblNotif.TabIndex = 34
        '
        'frmTambahDataHotel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1056, 578)
        Me.Controls.Add(Me.lblNotif)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.btnHapus)
        Me.Controls.Add(Me.txtHP)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmbLokasi)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.txtLink)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtNamaHotel)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmTambahDataHotel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Tambah Data Hotel  / Villa"
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaHotel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbLokasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNamaHotel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLink As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbLokasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnHapus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNotif As DevExpress.XtraEditors.LabelControl
End Class
