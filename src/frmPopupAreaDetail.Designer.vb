<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPopupAreaDetail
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
        Me.txtLokasi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJamPenjemputan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtIDDetail = New DevExpress.XtraEditors.TextEdit()
        Me.txtBase = New DevExpress.XtraEditors.TextEdit()
        Me.txtKeteranganWaktu = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.txtLokasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJamPenjemputan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIDDetail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeteranganWaktu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLokasi
        '
        Me.txtLokasi.Location = New System.Drawing.Point(192, 79)
        Me.txtLokasi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLokasi.Name = "txtLokasi"
        Me.txtLokasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtLokasi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLokasi.Properties.Appearance.Options.UseFont = True
        Me.txtLokasi.Properties.Appearance.Options.UseForeColor = True
        Me.txtLokasi.Properties.ReadOnly = True
        Me.txtLokasi.Size = New System.Drawing.Size(306, 28)
        Me.txtLokasi.TabIndex = 1
        Me.txtLokasi.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(24, 119)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(138, 18)
        Me.LabelControl6.TabIndex = 63
        Me.LabelControl6.Text = "Keterangan Waktu"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(24, 84)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl7.TabIndex = 62
        Me.LabelControl7.Text = "Nama Lokasi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 14)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 61
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 36)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(453, 18)
        Me.LabelControl2.TabIndex = 60
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menginputkan detail waktu penjemputan"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 13)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(229, 21)
        Me.LabelControl1.TabIndex = 59
        Me.LabelControl1.Text = "Detail Waktu Penjemputan"
        '
        'txtJamPenjemputan
        '
        Me.txtJamPenjemputan.Location = New System.Drawing.Point(192, 149)
        Me.txtJamPenjemputan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJamPenjemputan.Name = "txtJamPenjemputan"
        Me.txtJamPenjemputan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJamPenjemputan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJamPenjemputan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJamPenjemputan.Properties.Appearance.Options.UseBackColor = True
        Me.txtJamPenjemputan.Properties.Appearance.Options.UseFont = True
        Me.txtJamPenjemputan.Properties.Appearance.Options.UseForeColor = True
        Me.txtJamPenjemputan.Size = New System.Drawing.Size(414, 28)
        Me.txtJamPenjemputan.TabIndex = 3
        Me.txtJamPenjemputan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(24, 153)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(131, 18)
        Me.LabelControl3.TabIndex = 66
        Me.LabelControl3.Text = "Jam Penjemputan"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.btnSave
        Me.SimpleButton3.Location = New System.Drawing.Point(495, 183)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(111, 50)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.Text = "Simpan"
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(24, 241)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(582, 340)
        Me.GridData.TabIndex = 5
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'txtIDDetail
        '
        Me.txtIDDetail.EditValue = "OTOMATIS"
        Me.txtIDDetail.Location = New System.Drawing.Point(192, 185)
        Me.txtIDDetail.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIDDetail.Name = "txtIDDetail"
        Me.txtIDDetail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtIDDetail.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtIDDetail.Properties.Appearance.Options.UseFont = True
        Me.txtIDDetail.Properties.Appearance.Options.UseForeColor = True
        Me.txtIDDetail.Size = New System.Drawing.Size(163, 28)
        Me.txtIDDetail.TabIndex = 67
        Me.txtIDDetail.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.txtIDDetail.Visible = False
        '
        'txtBase
        '
        Me.txtBase.Location = New System.Drawing.Point(504, 79)
        Me.txtBase.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBase.Name = "txtBase"
        Me.txtBase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtBase.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBase.Properties.Appearance.Options.UseFont = True
        Me.txtBase.Properties.Appearance.Options.UseForeColor = True
        Me.txtBase.Properties.ReadOnly = True
        Me.txtBase.Size = New System.Drawing.Size(102, 28)
        Me.txtBase.TabIndex = 68
        Me.txtBase.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtKeteranganWaktu
        '
        Me.txtKeteranganWaktu.Location = New System.Drawing.Point(192, 114)
        Me.txtKeteranganWaktu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKeteranganWaktu.Name = "txtKeteranganWaktu"
        Me.txtKeteranganWaktu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKeteranganWaktu.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKeteranganWaktu.Properties.Appearance.Options.UseFont = True
        Me.txtKeteranganWaktu.Properties.Appearance.Options.UseForeColor = True
        Me.txtKeteranganWaktu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtKeteranganWaktu.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtKeteranganWaktu.Size = New System.Drawing.Size(414, 28)
        Me.txtKeteranganWaktu.TabIndex = 69
        '
        'frmPopupAreaDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(634, 594)
        Me.Controls.Add(Me.txtKeteranganWaktu)
        Me.Controls.Add(Me.txtBase)
        Me.Controls.Add(Me.txtIDDetail)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.txtJamPenjemputan)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtLokasi)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmPopupAreaDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Area Detail"
        CType(Me.txtLokasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJamPenjemputan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIDDetail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeteranganWaktu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLokasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJamPenjemputan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtIDDetail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBase As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKeteranganWaktu As DevExpress.XtraEditors.ComboBoxEdit
End Class
