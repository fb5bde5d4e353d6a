Partial Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.btnReviewPembayaran = New DevExpress.XtraTab.XtraTabPage()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearSearch = New System.Windows.Forms.PictureBox()
        Me.CkAutoRefresh = New DevExpress.XtraEditors.CheckEdit()
        Me.txtKataKunci = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBoat = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPaymentTypeCollect = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJumlahPenumpangBookingInfant = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSaveBooking = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJumlahPenumpangBooking = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtGrandTotalCheckin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalSementara = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.CkCheckinRefresh = New DevExpress.XtraEditors.CheckEdit()
        Me.txtKodePencarianChekcin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.GridDOwnloadExcel = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCetakListPenumpang = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJumlahPenumpangCheckinInfant = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJumlahPenumpangCheckin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNamaBoatCheckin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.GridDataCheckin = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridDataCancel = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridCargo = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCetakPin = New DevExpress.XtraEditors.SimpleButton()
        Me.GridFeeAgent = New DevExpress.XtraGrid.GridControl()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridRefund = New DevExpress.XtraGrid.GridControl()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridTransaksiOpen = New DevExpress.XtraGrid.GridControl()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridPrebooking = New DevExpress.XtraGrid.GridControl()
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CkCancel = New DevExpress.XtraEditors.CheckEdit()
        Me.ckKantor = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BookingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CargoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CariToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccOnlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.cmbTimeDepartFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.CKAll = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMember = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDitlala = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.btnReviewPembayaran.SuspendLayout()
        CType(Me.btnClearSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkAutoRefresh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKataKunci.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBoat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaymentTypeCollect.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahPenumpangBookingInfant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahPenumpangBooking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.txtGrandTotalCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalSementara.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkCheckinRefresh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodePencarianChekcin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDOwnloadExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahPenumpangCheckinInfant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahPenumpangCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaBoatCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDataCheckin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridDataCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridCargo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GridFeeAgent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.GridRefund, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GridTransaksiOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridPrebooking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CkCancel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckKantor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(58, 28)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(156, 21)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Form Booking List"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(58, 52)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(850, 18)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Form ini digunakan oleh reservasi untuk menginputkan data Prebooking, melakukan c" &
    "heckin dan melihat transaksi cancel atau open"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 30)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 3
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(14, 142)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.btnReviewPembayaran
        Me.XtraTabControl1.Size = New System.Drawing.Size(1463, 599)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.btnReviewPembayaran, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5, Me.XtraTabPage6, Me.XtraTabPage7, Me.XtraTabPage1})
        '
        'btnReviewPembayaran
        '
        Me.btnReviewPembayaran.Controls.Add(Me.SimpleButton11)
        Me.btnReviewPembayaran.Controls.Add(Me.SimpleButton8)
        Me.btnReviewPembayaran.Controls.Add(Me.btnClearSearch)
        Me.btnReviewPembayaran.Controls.Add(Me.CkAutoRefresh)
        Me.btnReviewPembayaran.Controls.Add(Me.txtKataKunci)
        Me.btnReviewPembayaran.Controls.Add(Me.LabelControl8)
        Me.btnReviewPembayaran.Controls.Add(Me.cmbBoat)
        Me.btnReviewPembayaran.Controls.Add(Me.LabelControl9)
        Me.btnReviewPembayaran.Controls.Add(Me.cmbPaymentTypeCollect)
        Me.btnReviewPembayaran.Controls.Add(Me.LabelControl48)
        Me.btnReviewPembayaran.Controls.Add(Me.SimpleButton6)
        Me.btnReviewPembayaran.Controls.Add(Me.txtJumlahPenumpangBookingInfant)
        Me.btnReviewPembayaran.Controls.Add(Me.LabelControl6)
        Me.btnReviewPembayaran.Controls.Add(Me.btnSaveBooking)
        Me.btnReviewPembayaran.Controls.Add(Me.txtJumlahPenumpangBooking)
        Me.btnReviewPembayaran.Controls.Add(Me.LabelControl3)
        Me.btnReviewPembayaran.Controls.Add(Me.GridData)
        Me.btnReviewPembayaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReviewPembayaran.Name = "btnReviewPembayaran"
        Me.btnReviewPembayaran.Size = New System.Drawing.Size(1457, 568)
        Me.btnReviewPembayaran.Text = "Booking List"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton11.Appearance.Options.UseFont = True
        Me.SimpleButton11.Appearance.Options.UseForeColor = True
        Me.SimpleButton11.Image = My.Resources.Resources.car_blue_icon_ck1
        Me.SimpleButton11.Location = New System.Drawing.Point(1240, 20)
        Me.SimpleButton11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(103, 27)
        Me.SimpleButton11.TabIndex = 77
        Me.SimpleButton11.Text = "Acvivity"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton8.Location = New System.Drawing.Point(1131, 20)
        Me.SimpleButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(104, 27)
        Me.SimpleButton8.TabIndex = 76
        Me.SimpleButton8.Text = "GDrive"
        '
        'btnClearSearch
        '
        Me.btnClearSearch.Image = My.Resources.Resources.btnCloseKonfirm
        Me.btnClearSearch.Location = New System.Drawing.Point(694, 23)
        Me.btnClearSearch.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClearSearch.Name = "btnClearSearch"
        Me.btnClearSearch.Size = New System.Drawing.Size(19, 20)
        Me.btnClearSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnClearSearch.TabIndex = 75
        Me.btnClearSearch.TabStop = False
        '
        'CkAutoRefresh
        '
        Me.CkAutoRefresh.EditValue = True
        Me.CkAutoRefresh.Location = New System.Drawing.Point(369, 21)
        Me.CkAutoRefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CkAutoRefresh.Name = "CkAutoRefresh"
        Me.CkAutoRefresh.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkAutoRefresh.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CkAutoRefresh.Properties.Appearance.Options.UseFont = True
        Me.CkAutoRefresh.Properties.Appearance.Options.UseForeColor = True
        Me.CkAutoRefresh.Properties.Caption = "Auto Refresh"
        Me.CkAutoRefresh.Size = New System.Drawing.Size(132, 24)
        Me.CkAutoRefresh.TabIndex = 74
        '
        'txtKataKunci
        '
        Me.txtKataKunci.Location = New System.Drawing.Point(562, 21)
        Me.txtKataKunci.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKataKunci.Name = "txtKataKunci"
        Me.txtKataKunci.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKataKunci.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKataKunci.Properties.Appearance.Options.UseFont = True
        Me.txtKataKunci.Properties.Appearance.Options.UseForeColor = True
        Me.txtKataKunci.Size = New System.Drawing.Size(128, 28)
        Me.txtKataKunci.TabIndex = 73
        Me.txtKataKunci.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(507, 26)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl8.TabIndex = 72
        Me.LabelControl8.Text = "Search"
        '
        'cmbBoat
        '
        Me.cmbBoat.Location = New System.Drawing.Point(92, 23)
        Me.cmbBoat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBoat.Name = "cmbBoat"
        Me.cmbBoat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cmbBoat.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBoat.Properties.Appearance.Options.UseFont = True
        Me.cmbBoat.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBoat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBoat.Size = New System.Drawing.Size(146, 24)
        Me.cmbBoat.TabIndex = 25
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(17, 26)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl9.TabIndex = 71
        Me.LabelControl9.Text = "Pilih Boat"
        '
        'cmbPaymentTypeCollect
        '
        Me.cmbPaymentTypeCollect.EditValue = "Semua Data"
        Me.cmbPaymentTypeCollect.Location = New System.Drawing.Point(876, 21)
        Me.cmbPaymentTypeCollect.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPaymentTypeCollect.Name = "cmbPaymentTypeCollect"
        Me.cmbPaymentTypeCollect.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPaymentTypeCollect.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPaymentTypeCollect.Properties.Appearance.Options.UseFont = True
        Me.cmbPaymentTypeCollect.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPaymentTypeCollect.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaymentTypeCollect.Properties.Items.AddRange(New Object() {"Semua Data", "Lunas", "Fee", "Piutang"})
        Me.cmbPaymentTypeCollect.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPaymentTypeCollect.Size = New System.Drawing.Size(146, 28)
        Me.cmbPaymentTypeCollect.TabIndex = 70
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl48.Location = New System.Drawing.Point(754, 26)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(117, 18)
        Me.LabelControl48.TabIndex = 69
        Me.LabelControl48.Text = "Payment Status"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.News_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(1029, 20)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(96, 27)
        Me.SimpleButton6.TabIndex = 25
        Me.SimpleButton6.Text = "Excel"
        '
        'txtJumlahPenumpangBookingInfant
        '
        Me.txtJumlahPenumpangBookingInfant.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJumlahPenumpangBookingInfant.Location = New System.Drawing.Point(314, 529)
        Me.txtJumlahPenumpangBookingInfant.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahPenumpangBookingInfant.Name = "txtJumlahPenumpangBookingInfant"
        Me.txtJumlahPenumpangBookingInfant.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPenumpangBookingInfant.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahPenumpangBookingInfant.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPenumpangBookingInfant.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPenumpangBookingInfant.Size = New System.Drawing.Size(92, 26)
        Me.txtJumlahPenumpangBookingInfant.TabIndex = 68
        Me.txtJumlahPenumpangBookingInfant.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(255, 533)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(46, 18)
        Me.LabelControl6.TabIndex = 67
        Me.LabelControl6.Text = "Infant"
        '
        'btnSaveBooking
        '
        Me.btnSaveBooking.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveBooking.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSaveBooking.Appearance.Options.UseFont = True
        Me.btnSaveBooking.Appearance.Options.UseForeColor = True
        Me.btnSaveBooking.Image = My.Resources.Resources.newsave_icon
        Me.btnSaveBooking.Location = New System.Drawing.Point(245, 17)
        Me.btnSaveBooking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSaveBooking.Name = "btnSaveBooking"
        Me.btnSaveBooking.Size = New System.Drawing.Size(96, 31)
        Me.btnSaveBooking.TabIndex = 66
        Me.btnSaveBooking.Text = "Save"
        '
        'txtJumlahPenumpangBooking
        '
        Me.txtJumlahPenumpangBooking.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJumlahPenumpangBooking.Location = New System.Drawing.Point(157, 529)
        Me.txtJumlahPenumpangBooking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahPenumpangBooking.Name = "txtJumlahPenumpangBooking"
        Me.txtJumlahPenumpangBooking.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPenumpangBooking.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahPenumpangBooking.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPenumpangBooking.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPenumpangBooking.Size = New System.Drawing.Size(92, 26)
        Me.txtJumlahPenumpangBooking.TabIndex = 65
        Me.txtJumlahPenumpangBooking.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(17, 535)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(134, 18)
        Me.LabelControl3.TabIndex = 64
        Me.LabelControl3.Text = "Total Pre-Booking"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridData.Location = New System.Drawing.Point(-1, 68)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1456, 438)
        Me.GridData.TabIndex = 3
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtGrandTotalCheckin)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.txtTotalSementara)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton9)
        Me.XtraTabPage2.Controls.Add(Me.PictureBox1)
        Me.XtraTabPage2.Controls.Add(Me.CkCheckinRefresh)
        Me.XtraTabPage2.Controls.Add(Me.txtKodePencarianChekcin)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage2.Controls.Add(Me.GridDOwnloadExcel)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton7)
        Me.XtraTabPage2.Controls.Add(Me.btnCetakListPenumpang)
        Me.XtraTabPage2.Controls.Add(Me.txtJumlahPenumpangCheckinInfant)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton4)
        Me.XtraTabPage2.Controls.Add(Me.txtJumlahPenumpangCheckin)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage2.Controls.Add(Me.txtNamaBoatCheckin)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage2.Controls.Add(Me.GridDataCheckin)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage2.Text = "Checkin List"
        '
        'txtGrandTotalCheckin
        '
        Me.txtGrandTotalCheckin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtGrandTotalCheckin.Location = New System.Drawing.Point(863, 526)
        Me.txtGrandTotalCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtGrandTotalCheckin.Name = "txtGrandTotalCheckin"
        Me.txtGrandTotalCheckin.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGrandTotalCheckin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandTotalCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtGrandTotalCheckin.Properties.Appearance.Options.UseBackColor = True
        Me.txtGrandTotalCheckin.Properties.Appearance.Options.UseFont = True
        Me.txtGrandTotalCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.txtGrandTotalCheckin.Size = New System.Drawing.Size(92, 26)
        Me.txtGrandTotalCheckin.TabIndex = 84
        Me.txtGrandTotalCheckin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(770, 531)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl12.TabIndex = 83
        Me.LabelControl12.Text = "Grand Total"
        '
        'txtTotalSementara
        '
        Me.txtTotalSementara.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalSementara.Location = New System.Drawing.Point(317, 525)
        Me.txtTotalSementara.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalSementara.Name = "txtTotalSementara"
        Me.txtTotalSementara.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalSementara.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSementara.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalSementara.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalSementara.Properties.Appearance.Options.UseFont = True
        Me.txtTotalSementara.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalSementara.Size = New System.Drawing.Size(92, 26)
        Me.txtTotalSementara.TabIndex = 82
        Me.txtTotalSementara.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl11.Location = New System.Drawing.Point(13, 527)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(298, 18)
        Me.LabelControl11.TabIndex = 81
        Me.LabelControl11.Text = "Total Sementara  Checkin+ Pre-Booking"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.Image = My.Resources.Resources.view_icon
        Me.SimpleButton9.Location = New System.Drawing.Point(710, 16)
        Me.SimpleButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(166, 31)
        Me.SimpleButton9.TabIndex = 80
        Me.SimpleButton9.Text = "View Pembayaran"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.btnCloseKonfirm
        Me.PictureBox1.Location = New System.Drawing.Point(601, 25)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 79
        Me.PictureBox1.TabStop = False
        '
        'CkCheckinRefresh
        '
        Me.CkCheckinRefresh.EditValue = True
        Me.CkCheckinRefresh.Location = New System.Drawing.Point(251, 22)
        Me.CkCheckinRefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CkCheckinRefresh.Name = "CkCheckinRefresh"
        Me.CkCheckinRefresh.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCheckinRefresh.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CkCheckinRefresh.Properties.Appearance.Options.UseFont = True
        Me.CkCheckinRefresh.Properties.Appearance.Options.UseForeColor = True
        Me.CkCheckinRefresh.Properties.Caption = "Auto Refresh"
        Me.CkCheckinRefresh.Size = New System.Drawing.Size(132, 24)
        Me.CkCheckinRefresh.TabIndex = 78
        '
        'txtKodePencarianChekcin
        '
        Me.txtKodePencarianChekcin.Location = New System.Drawing.Point(443, 21)
        Me.txtKodePencarianChekcin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKodePencarianChekcin.Name = "txtKodePencarianChekcin"
        Me.txtKodePencarianChekcin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodePencarianChekcin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodePencarianChekcin.Properties.Appearance.Options.UseFont = True
        Me.txtKodePencarianChekcin.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodePencarianChekcin.Size = New System.Drawing.Size(155, 28)
        Me.txtKodePencarianChekcin.TabIndex = 77
        Me.txtKodePencarianChekcin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(388, 27)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(52, 18)
        Me.LabelControl10.TabIndex = 76
        Me.LabelControl10.Text = "Search"
        '
        'GridDOwnloadExcel
        '
        Me.GridDOwnloadExcel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDOwnloadExcel.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDOwnloadExcel.Location = New System.Drawing.Point(0, 68)
        Me.GridDOwnloadExcel.MainView = Me.GridView5
        Me.GridDOwnloadExcel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDOwnloadExcel.Name = "GridDOwnloadExcel"
        Me.GridDOwnloadExcel.Size = New System.Drawing.Size(1456, 434)
        Me.GridDOwnloadExcel.TabIndex = 75
        Me.GridDOwnloadExcel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        Me.GridDOwnloadExcel.Visible = False
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridDOwnloadExcel
        Me.GridView5.Name = "GridView5"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Image = My.Resources.Resources.settings_icon
        Me.SimpleButton7.Location = New System.Drawing.Point(1184, 16)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(212, 31)
        Me.SimpleButton7.TabIndex = 74
        Me.SimpleButton7.Text = "Download Passenger List"
        '
        'btnCetakListPenumpang
        '
        Me.btnCetakListPenumpang.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakListPenumpang.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakListPenumpang.Appearance.Options.UseFont = True
        Me.btnCetakListPenumpang.Appearance.Options.UseForeColor = True
        Me.btnCetakListPenumpang.Image = My.Resources.Resources.person_icon
        Me.btnCetakListPenumpang.Location = New System.Drawing.Point(986, 16)
        Me.btnCetakListPenumpang.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCetakListPenumpang.Name = "btnCetakListPenumpang"
        Me.btnCetakListPenumpang.Size = New System.Drawing.Size(191, 31)
        Me.btnCetakListPenumpang.TabIndex = 73
        Me.btnCetakListPenumpang.Text = "Print Passenger List"
        '
        'txtJumlahPenumpangCheckinInfant
        '
        Me.txtJumlahPenumpangCheckinInfant.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJumlahPenumpangCheckinInfant.Location = New System.Drawing.Point(686, 526)
        Me.txtJumlahPenumpangCheckinInfant.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahPenumpangCheckinInfant.Name = "txtJumlahPenumpangCheckinInfant"
        Me.txtJumlahPenumpangCheckinInfant.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPenumpangCheckinInfant.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahPenumpangCheckinInfant.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPenumpangCheckinInfant.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPenumpangCheckinInfant.Size = New System.Drawing.Size(70, 26)
        Me.txtJumlahPenumpangCheckinInfant.TabIndex = 71
        Me.txtJumlahPenumpangCheckinInfant.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(633, 531)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(46, 18)
        Me.LabelControl7.TabIndex = 70
        Me.LabelControl7.Text = "Infant"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = My.Resources.Resources.News_icon
        Me.SimpleButton4.Location = New System.Drawing.Point(883, 16)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(96, 31)
        Me.SimpleButton4.TabIndex = 72
        Me.SimpleButton4.Text = "Excel"
        '
        'txtJumlahPenumpangCheckin
        '
        Me.txtJumlahPenumpangCheckin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJumlahPenumpangCheckin.Location = New System.Drawing.Point(530, 526)
        Me.txtJumlahPenumpangCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahPenumpangCheckin.Name = "txtJumlahPenumpangCheckin"
        Me.txtJumlahPenumpangCheckin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPenumpangCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahPenumpangCheckin.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPenumpangCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPenumpangCheckin.Size = New System.Drawing.Size(92, 26)
        Me.txtJumlahPenumpangCheckin.TabIndex = 69
        Me.txtJumlahPenumpangCheckin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(427, 529)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl4.TabIndex = 68
        Me.LabelControl4.Text = "Total Checkin"
        '
        'txtNamaBoatCheckin
        '
        Me.txtNamaBoatCheckin.Enabled = False
        Me.txtNamaBoatCheckin.Location = New System.Drawing.Point(62, 21)
        Me.txtNamaBoatCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNamaBoatCheckin.Name = "txtNamaBoatCheckin"
        Me.txtNamaBoatCheckin.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNamaBoatCheckin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNamaBoatCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaBoatCheckin.Properties.Appearance.Options.UseBackColor = True
        Me.txtNamaBoatCheckin.Properties.Appearance.Options.UseFont = True
        Me.txtNamaBoatCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaBoatCheckin.Size = New System.Drawing.Size(177, 26)
        Me.txtNamaBoatCheckin.TabIndex = 67
        Me.txtNamaBoatCheckin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(21, 27)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(34, 18)
        Me.LabelControl5.TabIndex = 66
        Me.LabelControl5.Text = "Boat"
        '
        'GridDataCheckin
        '
        Me.GridDataCheckin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDataCheckin.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataCheckin.Location = New System.Drawing.Point(0, 68)
        Me.GridDataCheckin.MainView = Me.GridView2
        Me.GridDataCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataCheckin.Name = "GridDataCheckin"
        Me.GridDataCheckin.Size = New System.Drawing.Size(1456, 434)
        Me.GridDataCheckin.TabIndex = 4
        Me.GridDataCheckin.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridDataCheckin
        Me.GridView2.Name = "GridView2"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridDataCancel)
        Me.XtraTabPage3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageVisible = False
        Me.XtraTabPage3.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage3.Text = "Cancel List"
        '
        'GridDataCancel
        '
        Me.GridDataCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridDataCancel.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataCancel.Location = New System.Drawing.Point(0, 0)
        Me.GridDataCancel.MainView = Me.GridView3
        Me.GridDataCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridDataCancel.Name = "GridDataCancel"
        Me.GridDataCancel.Size = New System.Drawing.Size(1457, 568)
        Me.GridDataCancel.TabIndex = 5
        Me.GridDataCancel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridDataCancel
        Me.GridView3.Name = "GridView3"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridCargo)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.PageVisible = False
        Me.XtraTabPage4.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage4.Text = "Cargo Only"
        '
        'GridCargo
        '
        Me.GridCargo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCargo.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridCargo.Location = New System.Drawing.Point(0, 0)
        Me.GridCargo.MainView = Me.GridView4
        Me.GridCargo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridCargo.Name = "GridCargo"
        Me.GridCargo.Size = New System.Drawing.Size(1457, 568)
        Me.GridCargo.TabIndex = 6
        Me.GridCargo.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridCargo
        Me.GridView4.Name = "GridView4"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.btnCetakPin)
        Me.XtraTabPage5.Controls.Add(Me.GridFeeAgent)
        Me.XtraTabPage5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.PageVisible = False
        Me.XtraTabPage5.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage5.Text = "Fee Agent"
        '
        'btnCetakPin
        '
        Me.btnCetakPin.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakPin.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakPin.Appearance.Options.UseFont = True
        Me.btnCetakPin.Appearance.Options.UseForeColor = True
        Me.btnCetakPin.Image = My.Resources.Resources.News_icon
        Me.btnCetakPin.Location = New System.Drawing.Point(1318, 25)
        Me.btnCetakPin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCetakPin.Name = "btnCetakPin"
        Me.btnCetakPin.Size = New System.Drawing.Size(134, 22)
        Me.btnCetakPin.TabIndex = 26
        Me.btnCetakPin.Text = "Cetak Pin"
        '
        'GridFeeAgent
        '
        Me.GridFeeAgent.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridFeeAgent.Location = New System.Drawing.Point(0, 44)
        Me.GridFeeAgent.MainView = Me.GridView6
        Me.GridFeeAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridFeeAgent.Name = "GridFeeAgent"
        Me.GridFeeAgent.Size = New System.Drawing.Size(1456, 523)
        Me.GridFeeAgent.TabIndex = 7
        Me.GridFeeAgent.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.GridFeeAgent
        Me.GridView6.Name = "GridView6"
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GridRefund)
        Me.XtraTabPage6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.PageVisible = False
        Me.XtraTabPage6.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage6.Text = "Transaksi Refund"
        '
        'GridRefund
        '
        Me.GridRefund.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridRefund.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridRefund.Location = New System.Drawing.Point(0, 0)
        Me.GridRefund.MainView = Me.GridView7
        Me.GridRefund.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridRefund.Name = "GridRefund"
        Me.GridRefund.Size = New System.Drawing.Size(1457, 568)
        Me.GridRefund.TabIndex = 8
        Me.GridRefund.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.GridRefund
        Me.GridView7.Name = "GridView7"
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GridTransaksiOpen)
        Me.XtraTabPage7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.PageVisible = False
        Me.XtraTabPage7.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage7.Text = "Ticket Open"
        '
        'GridTransaksiOpen
        '
        Me.GridTransaksiOpen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTransaksiOpen.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridTransaksiOpen.Location = New System.Drawing.Point(0, 0)
        Me.GridTransaksiOpen.MainView = Me.GridView8
        Me.GridTransaksiOpen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridTransaksiOpen.Name = "GridTransaksiOpen"
        Me.GridTransaksiOpen.Size = New System.Drawing.Size(1457, 568)
        Me.GridTransaksiOpen.TabIndex = 9
        Me.GridTransaksiOpen.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.GridControl = Me.GridTransaksiOpen
        Me.GridView8.Name = "GridView8"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridPrebooking)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1457, 568)
        Me.XtraTabPage1.Text = "Pre-Booking (View Only)"
        '
        'GridPrebooking
        '
        Me.GridPrebooking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPrebooking.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridPrebooking.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridPrebooking.Location = New System.Drawing.Point(0, 0)
        Me.GridPrebooking.MainView = Me.GridView9
        Me.GridPrebooking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridPrebooking.Name = "GridPrebooking"
        Me.GridPrebooking.Size = New System.Drawing.Size(1457, 568)
        Me.GridPrebooking.TabIndex = 4
        Me.GridPrebooking.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.GridControl = Me.GridPrebooking
        Me.GridView9.Name = "GridView9"
        Me.GridView9.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'CkCancel
        '
        Me.CkCancel.EditValue = True
        Me.CkCancel.Location = New System.Drawing.Point(1198, 27)
        Me.CkCancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CkCancel.Name = "CkCancel"
        Me.CkCancel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkCancel.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CkCancel.Properties.Appearance.Options.UseFont = True
        Me.CkCancel.Properties.Appearance.Options.UseForeColor = True
        Me.CkCancel.Properties.Caption = "Transaksi Cancel"
        Me.CkCancel.Size = New System.Drawing.Size(160, 24)
        Me.CkCancel.TabIndex = 25
        Me.CkCancel.Visible = False
        '
        'ckKantor
        '
        Me.ckKantor.Location = New System.Drawing.Point(1198, 53)
        Me.ckKantor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ckKantor.Name = "ckKantor"
        Me.ckKantor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckKantor.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.ckKantor.Properties.Appearance.Options.UseFont = True
        Me.ckKantor.Properties.Appearance.Options.UseForeColor = True
        Me.ckKantor.Properties.Caption = "Tampilkan hanya data kantor"
        Me.ckKantor.Size = New System.Drawing.Size(272, 24)
        Me.ckKantor.TabIndex = 75
        Me.ckKantor.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.app
        Me.SimpleButton1.Location = New System.Drawing.Point(938, 86)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(128, 48)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Add Booking"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.calendar_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(1073, 86)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(133, 48)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "Direct Checkin"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(532, 78)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton3.TabIndex = 7
        Me.SimpleButton3.Text = "Refresh"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BookingToolStripMenuItem, Me.DirectToolStripMenuItem, Me.CargoToolStripMenuItem, Me.CariToolStripMenuItem, Me.AccOnlyToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1491, 30)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'BookingToolStripMenuItem
        '
        Me.BookingToolStripMenuItem.Name = "BookingToolStripMenuItem"
        Me.BookingToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.BookingToolStripMenuItem.Size = New System.Drawing.Size(76, 26)
        Me.BookingToolStripMenuItem.Text = "Booking"
        '
        'DirectToolStripMenuItem
        '
        Me.DirectToolStripMenuItem.Name = "DirectToolStripMenuItem"
        Me.DirectToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.DirectToolStripMenuItem.Size = New System.Drawing.Size(61, 26)
        Me.DirectToolStripMenuItem.Text = "Direct"
        '
        'CargoToolStripMenuItem
        '
        Me.CargoToolStripMenuItem.Name = "CargoToolStripMenuItem"
        Me.CargoToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.CargoToolStripMenuItem.Size = New System.Drawing.Size(61, 26)
        Me.CargoToolStripMenuItem.Text = "Cargo"
        '
        'CariToolStripMenuItem
        '
        Me.CariToolStripMenuItem.Name = "CariToolStripMenuItem"
        Me.CariToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.CariToolStripMenuItem.Size = New System.Drawing.Size(47, 26)
        Me.CariToolStripMenuItem.Text = "Cari"
        '
        'AccOnlyToolStripMenuItem
        '
        Me.AccOnlyToolStripMenuItem.Name = "AccOnlyToolStripMenuItem"
        Me.AccOnlyToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.AccOnlyToolStripMenuItem.Size = New System.Drawing.Size(75, 26)
        Me.AccOnlyToolStripMenuItem.Text = "AccOnly"
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(59, 96)
        Me.dtDateDepartFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(128, 26)
        Me.dtDateDepartFilter.TabIndex = 21
        '
        'cmbTimeDepartFilter
        '
        Me.cmbTimeDepartFilter.Location = New System.Drawing.Point(288, 96)
        Me.cmbTimeDepartFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTimeDepartFilter.Name = "cmbTimeDepartFilter"
        Me.cmbTimeDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepartFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepartFilter.Size = New System.Drawing.Size(168, 28)
        Me.cmbTimeDepartFilter.TabIndex = 22
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(195, 101)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl20.TabIndex = 20
        Me.LabelControl20.Text = "Time Depart"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(19, 101)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(35, 18)
        Me.LabelControl19.TabIndex = 19
        Me.LabelControl19.Text = "Date"
        '
        'CKAll
        '
        Me.CKAll.EditValue = False
        Me.CKAll.Location = New System.Drawing.Point(462, 96)
        Me.CKAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CKAll.Name = "CKAll"
        Me.CKAll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKAll.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CKAll.Properties.Appearance.Options.UseFont = True
        Me.CKAll.Properties.Appearance.Options.UseForeColor = True
        Me.CKAll.Properties.Caption = "All"
        Me.CKAll.Size = New System.Drawing.Size(64, 24)
        Me.CKAll.TabIndex = 3
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = My.Resources.Resources.CargoOnly
        Me.SimpleButton5.Location = New System.Drawing.Point(1213, 86)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(128, 48)
        Me.SimpleButton5.TabIndex = 24
        Me.SimpleButton5.Text = "Cargo Only"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 15000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 15000
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton10.Location = New System.Drawing.Point(1349, 86)
        Me.SimpleButton10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(122, 48)
        Me.SimpleButton10.TabIndex = 76
        Me.SimpleButton10.Text = "Chartered"
        '
        'btnMember
        '
        Me.btnMember.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMember.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMember.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnMember.Appearance.Options.UseFont = True
        Me.btnMember.Appearance.Options.UseForeColor = True
        Me.btnMember.Image = My.Resources.Resources.man_icon22
        Me.btnMember.Location = New System.Drawing.Point(828, 86)
        Me.btnMember.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnMember.Name = "btnMember"
        Me.btnMember.Size = New System.Drawing.Size(103, 48)
        Me.btnMember.TabIndex = 77
        Me.btnMember.Text = "Member"
        '
        'btnDitlala
        '
        Me.btnDitlala.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDitlala.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnDitlala.Appearance.Options.UseFont = True
        Me.btnDitlala.Appearance.Options.UseForeColor = True
        Me.btnDitlala.Image = My.Resources.Resources.chart_icon
        Me.btnDitlala.Location = New System.Drawing.Point(228, 18)
        Me.btnDitlala.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnDitlala.Name = "btnDitlala"
        Me.btnDitlala.Size = New System.Drawing.Size(128, 31)
        Me.btnDitlala.TabIndex = 78
        Me.btnDitlala.Text = "Push Ditlala"
        '
        'frmBookingList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1491, 755)
        Me.Controls.Add(Me.btnDitlala)
        Me.Controls.Add(Me.btnMember)
        Me.Controls.Add(Me.SimpleButton10)
        Me.Controls.Add(Me.ckKantor)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.CKAll)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.cmbTimeDepartFilter)
        Me.Controls.Add(Me.CkCancel)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmBookingList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reservation"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.btnReviewPembayaran.ResumeLayout(False)
        Me.btnReviewPembayaran.PerformLayout()
        CType(Me.btnClearSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkAutoRefresh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKataKunci.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBoat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaymentTypeCollect.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahPenumpangBookingInfant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahPenumpangBooking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.txtGrandTotalCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalSementara.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkCheckinRefresh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodePencarianChekcin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDOwnloadExcel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahPenumpangCheckinInfant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahPenumpangCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaBoatCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDataCheckin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridDataCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridCargo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.GridFeeAgent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GridRefund, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.GridTransaksiOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridPrebooking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CkCancel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckKantor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
