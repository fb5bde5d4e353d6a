<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGroupAgent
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
        Me.txtNominalChildReturn = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSimpan = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNominalAdultReturn = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.txtNominalChildOw = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNominalAdultOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnTambahAgent = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.txtNusaCeningan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSnorkeling = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNusaPenidaWestTrip = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFullDay = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtNominalChildReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalAdultReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalChildOw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalAdultOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNusaCeningan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSnorkeling.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNusaPenidaWestTrip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNominalChildReturn
        '
        Me.txtNominalChildReturn.EditValue = "200000"
        Me.txtNominalChildReturn.Location = New System.Drawing.Point(176, 185)
        Me.txtNominalChildReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalChildReturn.Name = "txtNominalChildReturn"
        Me.txtNominalChildReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalChildReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalChildReturn.Properties.Appearance.Options.UseFont = True
        Me.txtNominalChildReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalChildReturn.Size = New System.Drawing.Size(133, 26)
        Me.txtNominalChildReturn.TabIndex = 4
        Me.txtNominalChildReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(30, 188)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(119, 18)
        Me.LabelControl4.TabIndex = 62
        Me.LabelControl4.Text = "Child Return OT"
        '
        'btnSimpan
        '
        Me.btnSimpan.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpan.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpan.Appearance.Options.UseFont = True
        Me.btnSimpan.Appearance.Options.UseForeColor = True
        Me.btnSimpan.Image = My.Resources.Resources.btnSave
        Me.btnSimpan.Location = New System.Drawing.Point(739, 160)
        Me.btnSimpan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(185, 48)
        Me.btnSimpan.TabIndex = 5
        Me.btnSimpan.Text = "Simpan Data"
        '
        'txtNominalAdultReturn
        '
        Me.txtNominalAdultReturn.EditValue = "250000"
        Me.txtNominalAdultReturn.Location = New System.Drawing.Point(176, 115)
        Me.txtNominalAdultReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalAdultReturn.Name = "txtNominalAdultReturn"
        Me.txtNominalAdultReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNominalAdultReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalAdultReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalAdultReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtNominalAdultReturn.Properties.Appearance.Options.UseFont = True
        Me.txtNominalAdultReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalAdultReturn.Size = New System.Drawing.Size(133, 26)
        Me.txtNominalAdultReturn.TabIndex = 2
        Me.txtNominalAdultReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(29, 119)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(120, 18)
        Me.LabelControl6.TabIndex = 56
        Me.LabelControl6.Text = "Adult Return OT"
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
        Me.GridData.Location = New System.Drawing.Point(14, 238)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(908, 327)
        Me.GridData.TabIndex = 7
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'txtNominalChildOw
        '
        Me.txtNominalChildOw.EditValue = "100000"
        Me.txtNominalChildOw.Location = New System.Drawing.Point(176, 153)
        Me.txtNominalChildOw.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalChildOw.Name = "txtNominalChildOw"
        Me.txtNominalChildOw.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalChildOw.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalChildOw.Properties.Appearance.Options.UseFont = True
        Me.txtNominalChildOw.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalChildOw.Size = New System.Drawing.Size(133, 26)
        Me.txtNominalChildOw.TabIndex = 3
        Me.txtNominalChildOw.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(29, 156)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(129, 18)
        Me.LabelControl3.TabIndex = 66
        Me.LabelControl3.Text = "Child Oneway OT"
        '
        'txtNominalAdultOW
        '
        Me.txtNominalAdultOW.EditValue = "125000"
        Me.txtNominalAdultOW.Location = New System.Drawing.Point(176, 84)
        Me.txtNominalAdultOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalAdultOW.Name = "txtNominalAdultOW"
        Me.txtNominalAdultOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNominalAdultOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalAdultOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalAdultOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtNominalAdultOW.Properties.Appearance.Options.UseFont = True
        Me.txtNominalAdultOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalAdultOW.Size = New System.Drawing.Size(133, 26)
        Me.txtNominalAdultOW.TabIndex = 1
        Me.txtNominalAdultOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(29, 89)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(130, 18)
        Me.LabelControl5.TabIndex = 64
        Me.LabelControl5.Text = "Adult Oneway OT"
        '
        'btnTambahAgent
        '
        Me.btnTambahAgent.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTambahAgent.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnTambahAgent.Appearance.Options.UseFont = True
        Me.btnTambahAgent.Appearance.Options.UseForeColor = True
        Me.btnTambahAgent.Image = My.Resources.Resources.telegram_icon
        Me.btnTambahAgent.Location = New System.Drawing.Point(739, 104)
        Me.btnTambahAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnTambahAgent.Name = "btnTambahAgent"
        Me.btnTambahAgent.Size = New System.Drawing.Size(185, 48)
        Me.btnTambahAgent.TabIndex = 6
        Me.btnTambahAgent.Text = "Tambahkan Agent"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(19, 14)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 337
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(63, 36)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(519, 18)
        Me.LabelControl2.TabIndex = 336
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melakukan update harga agent secara bersamaan"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblStatusKontrol.Location = New System.Drawing.Point(63, 13)
        Me.lblStatusKontrol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(190, 24)
        Me.lblStatusKontrol.TabIndex = 335
        Me.lblStatusKontrol.Text = "Bulk Update Agent"
        '
        'txtNusaCeningan
        '
        Me.txtNusaCeningan.EditValue = "650000"
        Me.txtNusaCeningan.Location = New System.Drawing.Point(531, 155)
        Me.txtNusaCeningan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNusaCeningan.Name = "txtNusaCeningan"
        Me.txtNusaCeningan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNusaCeningan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNusaCeningan.Properties.Appearance.Options.UseFont = True
        Me.txtNusaCeningan.Properties.Appearance.Options.UseForeColor = True
        Me.txtNusaCeningan.Size = New System.Drawing.Size(162, 26)
        Me.txtNusaCeningan.TabIndex = 340
        Me.txtNusaCeningan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(338, 157)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(145, 18)
        Me.LabelControl1.TabIndex = 345
        Me.LabelControl1.Text = "Nusa Ceningan Trip"
        '
        'txtSnorkeling
        '
        Me.txtSnorkeling.EditValue = "650000"
        Me.txtSnorkeling.Location = New System.Drawing.Point(531, 86)
        Me.txtSnorkeling.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSnorkeling.Name = "txtSnorkeling"
        Me.txtSnorkeling.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSnorkeling.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSnorkeling.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSnorkeling.Properties.Appearance.Options.UseBackColor = True
        Me.txtSnorkeling.Properties.Appearance.Options.UseFont = True
        Me.txtSnorkeling.Properties.Appearance.Options.UseForeColor = True
        Me.txtSnorkeling.Size = New System.Drawing.Size(162, 26)
        Me.txtSnorkeling.TabIndex = 338
        Me.txtSnorkeling.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(338, 86)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl7.TabIndex = 344
        Me.LabelControl7.Text = "Snorkeling"
        '
        'txtNusaPenidaWestTrip
        '
        Me.txtNusaPenidaWestTrip.EditValue = "650000"
        Me.txtNusaPenidaWestTrip.Location = New System.Drawing.Point(531, 187)
        Me.txtNusaPenidaWestTrip.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNusaPenidaWestTrip.Name = "txtNusaPenidaWestTrip"
        Me.txtNusaPenidaWestTrip.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNusaPenidaWestTrip.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNusaPenidaWestTrip.Properties.Appearance.Options.UseFont = True
        Me.txtNusaPenidaWestTrip.Properties.Appearance.Options.UseForeColor = True
        Me.txtNusaPenidaWestTrip.Size = New System.Drawing.Size(162, 26)
        Me.txtNusaPenidaWestTrip.TabIndex = 341
        Me.txtNusaPenidaWestTrip.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(338, 192)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(169, 18)
        Me.LabelControl8.TabIndex = 343
        Me.LabelControl8.Text = "Nusa Penida West Trip"
        '
        'txtFullDay
        '
        Me.txtFullDay.EditValue = "650000"
        Me.txtFullDay.Location = New System.Drawing.Point(531, 117)
        Me.txtFullDay.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFullDay.Name = "txtFullDay"
        Me.txtFullDay.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFullDay.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFullDay.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtFullDay.Properties.Appearance.Options.UseBackColor = True
        Me.txtFullDay.Properties.Appearance.Options.UseFont = True
        Me.txtFullDay.Properties.Appearance.Options.UseForeColor = True
        Me.txtFullDay.Size = New System.Drawing.Size(162, 26)
        Me.txtFullDay.TabIndex = 339
        Me.txtFullDay.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(338, 116)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl9.TabIndex = 342
        Me.LabelControl9.Text = "Full Day Trip"
        '
        'frmGroupAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(936, 578)
        Me.Controls.Add(Me.txtNusaCeningan)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtSnorkeling)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtNusaPenidaWestTrip)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtFullDay)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Controls.Add(Me.btnTambahAgent)
        Me.Controls.Add(Me.txtNominalChildOw)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtNominalAdultOW)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtNominalChildReturn)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.btnSimpan)
        Me.Controls.Add(Me.txtNominalAdultReturn)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.GridData)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmGroupAgent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Group Agent Promo"
        CType(Me.txtNominalChildReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalAdultReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalChildOw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalAdultOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNusaCeningan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSnorkeling.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNusaPenidaWestTrip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNominalChildReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSimpan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNominalAdultReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents txtNominalChildOw As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNominalAdultOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnTambahAgent As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNusaCeningan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSnorkeling As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNusaPenidaWestTrip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFullDay As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
End Class
