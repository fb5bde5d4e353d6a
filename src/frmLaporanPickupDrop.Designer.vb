Partial Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.cmbTimeDepartFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PgPickupSanur = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.DridDataPickupSanur = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PgDropSanur = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDataDrop = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnInfoNominalDriver = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PgPickupLembongan = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.DridDataPickupLembongan = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PgDropLembongan = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDropLembongan = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbTimePickup = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.ckPrebooking = New DevExpress.XtraEditors.CheckEdit()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.pgDropAll = New System.Windows.Forms.ProgressBar()
        Me.btnSimpanDriverDrop = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExcelDrop = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDataDropAll = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSimpanNominalDriver = New DevExpress.XtraEditors.SimpleButton()
        Me.PgPickup = New System.Windows.Forms.ProgressBar()
        Me.btnSimpanDriverPickup = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDataPickupAll = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEstimasi = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbTimeDrop = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.DridDataPickupSanur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridDataDrop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.DridDataPickupLembongan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridDropLembongan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimePickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckPrebooking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.GridDataDropAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GridDataPickupAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDrop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 15)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 23
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 37)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(480, 18)
        Me.LabelControl2.TabIndex = 22
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menginputkan Driver untuk Pickup atau Drop"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 14)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(161, 21)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Driver Pickup Drop"
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(58, 89)
        Me.dtDateDepartFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(128, 26)
        Me.dtDateDepartFilter.TabIndex = 30
        '
        'cmbTimeDepartFilter
        '
        Me.cmbTimeDepartFilter.Location = New System.Drawing.Point(986, 15)
        Me.cmbTimeDepartFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTimeDepartFilter.Name = "cmbTimeDepartFilter"
        Me.cmbTimeDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepartFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbTimeDepartFilter.Size = New System.Drawing.Size(124, 28)
        Me.cmbTimeDepartFilter.TabIndex = 31
        Me.cmbTimeDepartFilter.Visible = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.News_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(1474, 5)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(104, 31)
        Me.SimpleButton6.TabIndex = 32
        Me.SimpleButton6.Text = "Excel"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(556, 91)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl20.TabIndex = 29
        Me.LabelControl20.Text = "Time Pickup"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(17, 94)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(35, 18)
        Me.LabelControl19.TabIndex = 28
        Me.LabelControl19.Text = "Date"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(847, 68)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton3.TabIndex = 27
        Me.SimpleButton3.Text = "Refresh"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(757, 166)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(349, 100)
        Me.XtraTabControl1.TabIndex = 33
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        Me.XtraTabControl1.Visible = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PgPickupSanur)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage1.Controls.Add(Me.DridDataPickupSanur)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton6)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(343, 69)
        Me.XtraTabPage1.Text = "Pickup (Sanur)"
        '
        'PgPickupSanur
        '
        Me.PgPickupSanur.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PgPickupSanur.Location = New System.Drawing.Point(0, 41)
        Me.PgPickupSanur.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PgPickupSanur.Name = "PgPickupSanur"
        Me.PgPickupSanur.Size = New System.Drawing.Size(343, 28)
        Me.PgPickupSanur.TabIndex = 34
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.man_icon22
        Me.SimpleButton2.Location = New System.Drawing.Point(1314, 5)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(153, 31)
        Me.SimpleButton2.TabIndex = 33
        Me.SimpleButton2.Text = "Simpan Driver"
        '
        'DridDataPickupSanur
        '
        Me.DridDataPickupSanur.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DridDataPickupSanur.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DridDataPickupSanur.Location = New System.Drawing.Point(-1, 43)
        Me.DridDataPickupSanur.MainView = Me.GridView1
        Me.DridDataPickupSanur.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DridDataPickupSanur.Name = "DridDataPickupSanur"
        Me.DridDataPickupSanur.Size = New System.Drawing.Size(1579, 878)
        Me.DridDataPickupSanur.TabIndex = 21
        Me.DridDataPickupSanur.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.DridDataPickupSanur
        Me.GridView1.Name = "GridView1"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PgDropSanur)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton4)
        Me.XtraTabPage2.Controls.Add(Me.GridDataDrop)
        Me.XtraTabPage2.Controls.Add(Me.btnInfoNominalDriver)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(343, 69)
        Me.XtraTabPage2.Text = "Drop Sanur"
        '
        'PgDropSanur
        '
        Me.PgDropSanur.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PgDropSanur.Location = New System.Drawing.Point(0, 41)
        Me.PgDropSanur.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PgDropSanur.Name = "PgDropSanur"
        Me.PgDropSanur.Size = New System.Drawing.Size(343, 28)
        Me.PgDropSanur.TabIndex = 36
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = My.Resources.Resources.man_icon22
        Me.SimpleButton4.Location = New System.Drawing.Point(832, 4)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(153, 31)
        Me.SimpleButton4.TabIndex = 35
        Me.SimpleButton4.Text = "Simpan Driver"
        '
        'GridDataDrop
        '
        Me.GridDataDrop.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDataDrop.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataDrop.Location = New System.Drawing.Point(-1, 41)
        Me.GridDataDrop.MainView = Me.GridView2
        Me.GridDataDrop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataDrop.Name = "GridDataDrop"
        Me.GridDataDrop.Size = New System.Drawing.Size(1097, 346)
        Me.GridDataDrop.TabIndex = 33
        Me.GridDataDrop.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridDataDrop
        Me.GridView2.Name = "GridView2"
        '
        'btnInfoNominalDriver
        '
        Me.btnInfoNominalDriver.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInfoNominalDriver.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfoNominalDriver.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnInfoNominalDriver.Appearance.Options.UseFont = True
        Me.btnInfoNominalDriver.Appearance.Options.UseForeColor = True
        Me.btnInfoNominalDriver.Image = My.Resources.Resources.News_icon
        Me.btnInfoNominalDriver.Location = New System.Drawing.Point(992, 4)
        Me.btnInfoNominalDriver.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnInfoNominalDriver.Name = "btnInfoNominalDriver"
        Me.btnInfoNominalDriver.Size = New System.Drawing.Size(104, 31)
        Me.btnInfoNominalDriver.TabIndex = 34
        Me.btnInfoNominalDriver.Text = "Excel"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PgPickupLembongan)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton5)
        Me.XtraTabPage3.Controls.Add(Me.DridDataPickupLembongan)
        Me.XtraTabPage3.Controls.Add(Me.SimpleButton7)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(343, 69)
        Me.XtraTabPage3.Text = "Pickup (Lembongan)"
        '
        'PgPickupLembongan
        '
        Me.PgPickupLembongan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PgPickupLembongan.Location = New System.Drawing.Point(0, 41)
        Me.PgPickupLembongan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PgPickupLembongan.Name = "PgPickupLembongan"
        Me.PgPickupLembongan.Size = New System.Drawing.Size(343, 28)
        Me.PgPickupLembongan.TabIndex = 37
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = My.Resources.Resources.man_icon22
        Me.SimpleButton5.Location = New System.Drawing.Point(1588, 4)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(153, 31)
        Me.SimpleButton5.TabIndex = 36
        Me.SimpleButton5.Text = "Simpan Driver"
        '
        'DridDataPickupLembongan
        '
        Me.DridDataPickupLembongan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DridDataPickupLembongan.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DridDataPickupLembongan.Location = New System.Drawing.Point(-1, 39)
        Me.DridDataPickupLembongan.MainView = Me.GridView3
        Me.DridDataPickupLembongan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DridDataPickupLembongan.Name = "DridDataPickupLembongan"
        Me.DridDataPickupLembongan.Size = New System.Drawing.Size(1853, 895)
        Me.DridDataPickupLembongan.TabIndex = 34
        Me.DridDataPickupLembongan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.DridDataPickupLembongan
        Me.GridView3.Name = "GridView3"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Image = My.Resources.Resources.News_icon
        Me.SimpleButton7.Location = New System.Drawing.Point(1748, 4)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(104, 31)
        Me.SimpleButton7.TabIndex = 35
        Me.SimpleButton7.Text = "Excel"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PgDropLembongan)
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton8)
        Me.XtraTabPage4.Controls.Add(Me.GridDropLembongan)
        Me.XtraTabPage4.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(343, 69)
        Me.XtraTabPage4.Text = "Drop Lembongan"
        '
        'PgDropLembongan
        '
        Me.PgDropLembongan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PgDropLembongan.Location = New System.Drawing.Point(0, 41)
        Me.PgDropLembongan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PgDropLembongan.Name = "PgDropLembongan"
        Me.PgDropLembongan.Size = New System.Drawing.Size(343, 28)
        Me.PgDropLembongan.TabIndex = 40
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.Image = My.Resources.Resources.man_icon22
        Me.SimpleButton8.Location = New System.Drawing.Point(1581, 4)
        Me.SimpleButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(153, 31)
        Me.SimpleButton8.TabIndex = 39
        Me.SimpleButton8.Text = "Simpan Driver"
        '
        'GridDropLembongan
        '
        Me.GridDropLembongan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDropLembongan.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDropLembongan.Location = New System.Drawing.Point(-1, 39)
        Me.GridDropLembongan.MainView = Me.GridView4
        Me.GridDropLembongan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDropLembongan.Name = "GridDropLembongan"
        Me.GridDropLembongan.Size = New System.Drawing.Size(1846, 925)
        Me.GridDropLembongan.TabIndex = 37
        Me.GridDropLembongan.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridDropLembongan
        Me.GridView4.Name = "GridView4"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.Image = My.Resources.Resources.News_icon
        Me.SimpleButton9.Location = New System.Drawing.Point(1741, 4)
        Me.SimpleButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(104, 31)
        Me.SimpleButton9.TabIndex = 38
        Me.SimpleButton9.Text = "Excel"
        '
        'cmbTimePickup
        '
        Me.cmbTimePickup.Location = New System.Drawing.Point(652, 88)
        Me.cmbTimePickup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTimePickup.Name = "cmbTimePickup"
        Me.cmbTimePickup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cmbTimePickup.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimePickup.Properties.Appearance.Options.UseFont = True
        Me.cmbTimePickup.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimePickup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimePickup.Size = New System.Drawing.Size(152, 26)
        Me.cmbTimePickup.TabIndex = 169
        '
        'ckPrebooking
        '
        Me.ckPrebooking.Location = New System.Drawing.Point(432, 90)
        Me.ckPrebooking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ckPrebooking.Name = "ckPrebooking"
        Me.ckPrebooking.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckPrebooking.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.ckPrebooking.Properties.Appearance.Options.UseFont = True
        Me.ckPrebooking.Properties.Appearance.Options.UseForeColor = True
        Me.ckPrebooking.Properties.Caption = "Prebooking"
        Me.ckPrebooking.Size = New System.Drawing.Size(106, 21)
        Me.ckPrebooking.TabIndex = 170
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl2.Location = New System.Drawing.Point(17, 124)
        Me.XtraTabControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage6
        Me.XtraTabControl2.Size = New System.Drawing.Size(1139, 558)
        Me.XtraTabControl2.TabIndex = 171
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage6, Me.XtraTabPage5})
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage6.Controls.Add(Me.pgDropAll)
        Me.XtraTabPage6.Controls.Add(Me.btnSimpanDriverDrop)
        Me.XtraTabPage6.Controls.Add(Me.btnExcelDrop)
        Me.XtraTabPage6.Controls.Add(Me.GridDataDropAll)
        Me.XtraTabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1133, 527)
        Me.XtraTabPage6.Text = "DROP"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.Actions_im_user_offline_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(533, 11)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(178, 29)
        Me.SimpleButton1.TabIndex = 39
        Me.SimpleButton1.Text = "Info Nominal Driver"
        '
        'pgDropAll
        '
        Me.pgDropAll.Location = New System.Drawing.Point(13, 11)
        Me.pgDropAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgDropAll.Name = "pgDropAll"
        Me.pgDropAll.Size = New System.Drawing.Size(244, 28)
        Me.pgDropAll.TabIndex = 37
        '
        'btnSimpanDriverDrop
        '
        Me.btnSimpanDriverDrop.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanDriverDrop.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanDriverDrop.Appearance.Options.UseFont = True
        Me.btnSimpanDriverDrop.Appearance.Options.UseForeColor = True
        Me.btnSimpanDriverDrop.Image = My.Resources.Resources.man_icon22
        Me.btnSimpanDriverDrop.Location = New System.Drawing.Point(263, 11)
        Me.btnSimpanDriverDrop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpanDriverDrop.Name = "btnSimpanDriverDrop"
        Me.btnSimpanDriverDrop.Size = New System.Drawing.Size(153, 29)
        Me.btnSimpanDriverDrop.TabIndex = 35
        Me.btnSimpanDriverDrop.Text = "Simpan Driver"
        '
        'btnExcelDrop
        '
        Me.btnExcelDrop.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcelDrop.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnExcelDrop.Appearance.Options.UseFont = True
        Me.btnExcelDrop.Appearance.Options.UseForeColor = True
        Me.btnExcelDrop.Image = My.Resources.Resources.News_icon
        Me.btnExcelDrop.Location = New System.Drawing.Point(423, 11)
        Me.btnExcelDrop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnExcelDrop.Name = "btnExcelDrop"
        Me.btnExcelDrop.Size = New System.Drawing.Size(104, 29)
        Me.btnExcelDrop.TabIndex = 34
        Me.btnExcelDrop.Text = "Excel"
        '
        'GridDataDropAll
        '
        Me.GridDataDropAll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDataDropAll.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataDropAll.Location = New System.Drawing.Point(0, 48)
        Me.GridDataDropAll.MainView = Me.GridView6
        Me.GridDataDropAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataDropAll.Name = "GridDataDropAll"
        Me.GridDataDropAll.Size = New System.Drawing.Size(1132, 449)
        Me.GridDataDropAll.TabIndex = 21
        Me.GridDataDropAll.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.GridDataDropAll
        Me.GridView6.Name = "GridView6"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton10)
        Me.XtraTabPage5.Controls.Add(Me.btnSimpanNominalDriver)
        Me.XtraTabPage5.Controls.Add(Me.PgPickup)
        Me.XtraTabPage5.Controls.Add(Me.btnSimpanDriverPickup)
        Me.XtraTabPage5.Controls.Add(Me.SimpleButton13)
        Me.XtraTabPage5.Controls.Add(Me.GridDataPickupAll)
        Me.XtraTabPage5.Controls.Add(Me.XtraTabControl1)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1133, 527)
        Me.XtraTabPage5.Text = "PICKUP"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.Image = My.Resources.Resources.Actions_im_user_offline_icon
        Me.SimpleButton10.Location = New System.Drawing.Point(523, 14)
        Me.SimpleButton10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(178, 29)
        Me.SimpleButton10.TabIndex = 38
        Me.SimpleButton10.Text = "Info Nominal Driver"
        '
        'btnSimpanNominalDriver
        '
        Me.btnSimpanNominalDriver.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSimpanNominalDriver.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanNominalDriver.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanNominalDriver.Appearance.Options.UseFont = True
        Me.btnSimpanNominalDriver.Appearance.Options.UseForeColor = True
        Me.btnSimpanNominalDriver.Image = My.Resources.Resources.History_icon
        Me.btnSimpanNominalDriver.Location = New System.Drawing.Point(915, 13)
        Me.btnSimpanNominalDriver.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpanNominalDriver.Name = "btnSimpanNominalDriver"
        Me.btnSimpanNominalDriver.Size = New System.Drawing.Size(206, 30)
        Me.btnSimpanNominalDriver.TabIndex = 37
        Me.btnSimpanNominalDriver.Text = "Simpan Nominal Driver"
        Me.btnSimpanNominalDriver.Visible = False
        '
        'PgPickup
        '
        Me.PgPickup.Location = New System.Drawing.Point(13, 16)
        Me.PgPickup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PgPickup.Name = "PgPickup"
        Me.PgPickup.Size = New System.Drawing.Size(235, 28)
        Me.PgPickup.TabIndex = 36
        '
        'btnSimpanDriverPickup
        '
        Me.btnSimpanDriverPickup.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanDriverPickup.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanDriverPickup.Appearance.Options.UseFont = True
        Me.btnSimpanDriverPickup.Appearance.Options.UseForeColor = True
        Me.btnSimpanDriverPickup.Image = My.Resources.Resources.man_icon22
        Me.btnSimpanDriverPickup.Location = New System.Drawing.Point(254, 14)
        Me.btnSimpanDriverPickup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpanDriverPickup.Name = "btnSimpanDriverPickup"
        Me.btnSimpanDriverPickup.Size = New System.Drawing.Size(153, 30)
        Me.btnSimpanDriverPickup.TabIndex = 35
        Me.btnSimpanDriverPickup.Text = "Simpan Driver"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton13.Appearance.Options.UseFont = True
        Me.SimpleButton13.Appearance.Options.UseForeColor = True
        Me.SimpleButton13.Image = My.Resources.Resources.News_icon
        Me.SimpleButton13.Location = New System.Drawing.Point(413, 14)
        Me.SimpleButton13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(104, 30)
        Me.SimpleButton13.TabIndex = 34
        Me.SimpleButton13.Text = "Excel"
        '
        'GridDataPickupAll
        '
        Me.GridDataPickupAll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDataPickupAll.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataPickupAll.Location = New System.Drawing.Point(0, 52)
        Me.GridDataPickupAll.MainView = Me.GridView5
        Me.GridDataPickupAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataPickupAll.Name = "GridDataPickupAll"
        Me.GridDataPickupAll.Size = New System.Drawing.Size(1132, 472)
        Me.GridDataPickupAll.TabIndex = 21
        Me.GridDataPickupAll.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridDataPickupAll
        Me.GridView5.Name = "GridView5"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl3.Location = New System.Drawing.Point(556, 36)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(240, 18)
        Me.LabelControl3.TabIndex = 172
        Me.LabelControl3.Text = "Pickup di Prebooking, Drop di Checkin"
        Me.LabelControl3.Visible = False
        '
        'btnEstimasi
        '
        Me.btnEstimasi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEstimasi.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnEstimasi.Appearance.Options.UseFont = True
        Me.btnEstimasi.Appearance.Options.UseForeColor = True
        Me.btnEstimasi.Image = My.Resources.Resources.Notes_iconkk
        Me.btnEstimasi.Location = New System.Drawing.Point(953, 68)
        Me.btnEstimasi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEstimasi.Name = "btnEstimasi"
        Me.btnEstimasi.Size = New System.Drawing.Size(197, 48)
        Me.btnEstimasi.TabIndex = 173
        Me.btnEstimasi.Text = "Estimasi Pickup Drop"
        '
        'cmbTimeDrop
        '
        Me.cmbTimeDrop.Location = New System.Drawing.Point(274, 89)
        Me.cmbTimeDrop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTimeDrop.Name = "cmbTimeDrop"
        Me.cmbTimeDrop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cmbTimeDrop.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDrop.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDrop.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDrop.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDrop.Size = New System.Drawing.Size(152, 26)
        Me.cmbTimeDrop.TabIndex = 175
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(192, 93)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl4.TabIndex = 174
        Me.LabelControl4.Text = "Time Drop"
        '
        'frmLaporanPickupDrop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1170, 693)
        Me.Controls.Add(Me.cmbTimeDrop)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.btnEstimasi)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.XtraTabControl2)
        Me.Controls.Add(Me.ckPrebooking)
        Me.Controls.Add(Me.cmbTimePickup)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.cmbTimeDepartFilter)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmLaporanPickupDrop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Driver Pickup Drop"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.DridDataPickupSanur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridDataDrop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.DridDataPickupLembongan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridDropLembongan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimePickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPrebooking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GridDataDropAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.GridDataPickupAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDrop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
