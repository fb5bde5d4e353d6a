Partial Class frmPendapatanKolektor
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbTimeDepartFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtDateDepartFilterAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.CKAll = New DevExpress.XtraEditors.CheckEdit()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.ckAllLunas = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFilterStatusPayment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbFilterAgent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtTotalPiutangAwal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranCash = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranBRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalAccount = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllLunas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFilterStatusPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalPiutangAwal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbTimeDepartFilter
        '
        Me.cmbTimeDepartFilter.Location = New System.Drawing.Point(329, 72)
        Me.cmbTimeDepartFilter.Name = "cmbTimeDepartFilter"
        Me.cmbTimeDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepartFilter.Properties.Items.AddRange(New Object() {"All", "08:30", "09:30", "12:30", "13:30", "16:00", "17:00"})
        Me.cmbTimeDepartFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbTimeDepartFilter.Size = New System.Drawing.Size(81, 22)
        Me.cmbTimeDepartFilter.TabIndex = 100
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(295, 76)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl3.TabIndex = 99
        Me.LabelControl3.Text = "Time"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.Location = New System.Drawing.Point(12, 102)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1173, 315)
        Me.GridData.TabIndex = 88
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel
        Me.SimpleButton1.Location = New System.Drawing.Point(1043, 12)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(142, 28)
        Me.SimpleButton1.TabIndex = 95
        Me.SimpleButton1.Text = "Simpan ke Excel"
        '
        'dtDateDepartFilterAkhir
        '
        Me.dtDateDepartFilterAkhir.EditValue = Nothing
        Me.dtDateDepartFilterAkhir.Location = New System.Drawing.Point(181, 72)
        Me.dtDateDepartFilterAkhir.Name = "dtDateDepartFilterAkhir"
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilterAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilterAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilterAkhir.Size = New System.Drawing.Size(108, 22)
        Me.dtDateDepartFilterAkhir.TabIndex = 94
        '
        'CKAll
        '
        Me.CKAll.EditValue = True
        Me.CKAll.Location = New System.Drawing.Point(416, 73)
        Me.CKAll.Name = "CKAll"
        Me.CKAll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKAll.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CKAll.Properties.Appearance.Options.UseFont = True
        Me.CKAll.Properties.Appearance.Options.UseForeColor = True
        Me.CKAll.Properties.Caption = "All"
        Me.CKAll.Size = New System.Drawing.Size(49, 21)
        Me.CKAll.TabIndex = 89
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(51, 72)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(104, 22)
        Me.dtDateDepartFilter.TabIndex = 93
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(161, 76)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl20.TabIndex = 92
        Me.LabelControl20.Text = "to"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(13, 76)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 91
        Me.LabelControl19.Text = "Date"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(961, 68)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(91, 28)
        Me.SimpleButton3.TabIndex = 90
        Me.SimpleButton3.Text = "Refresh"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 14)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 87
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(50, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(452, 11)
        Me.LabelControl2.TabIndex = 86
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk melihat pendapatan dari D'Came" & _
            "l dalam sebuah periode"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(50, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(219, 17)
        Me.LabelControl1.TabIndex = 85
        Me.LabelControl1.Text = "Laporan Pendapatan (Kolektor)"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton5.Location = New System.Drawing.Point(895, 12)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(142, 28)
        Me.SimpleButton5.TabIndex = 119
        Me.SimpleButton5.Text = "Cetak Invoice"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = My.Resources.Resources.Actions_view_calendar_month_icon
        Me.SimpleButton4.Location = New System.Drawing.Point(747, 12)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(142, 28)
        Me.SimpleButton4.TabIndex = 118
        Me.SimpleButton4.Text = "Bayar Account"
        '
        'ckAllLunas
        '
        Me.ckAllLunas.Location = New System.Drawing.Point(1069, 75)
        Me.ckAllLunas.Name = "ckAllLunas"
        Me.ckAllLunas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ckAllLunas.Properties.Appearance.ForeColor = System.Drawing.Color.Fuchsia
        Me.ckAllLunas.Properties.Appearance.Options.UseFont = True
        Me.ckAllLunas.Properties.Appearance.Options.UseForeColor = True
        Me.ckAllLunas.Properties.Caption = "Tampilkan All"
        Me.ckAllLunas.Size = New System.Drawing.Size(116, 19)
        Me.ckAllLunas.TabIndex = 128
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl11.Location = New System.Drawing.Point(482, 76)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl11.TabIndex = 131
        Me.LabelControl11.Text = "Status Payment"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl12.Location = New System.Drawing.Point(705, 77)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl12.TabIndex = 132
        Me.LabelControl12.Text = "Filter Agent"
        '
        'cmbFilterStatusPayment
        '
        Me.cmbFilterStatusPayment.Location = New System.Drawing.Point(587, 74)
        Me.cmbFilterStatusPayment.Name = "cmbFilterStatusPayment"
        Me.cmbFilterStatusPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterStatusPayment.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterStatusPayment.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterStatusPayment.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterStatusPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterStatusPayment.Properties.Items.AddRange(New Object() {"-", "Piutang", "Fee"})
        Me.cmbFilterStatusPayment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbFilterStatusPayment.Size = New System.Drawing.Size(104, 20)
        Me.cmbFilterStatusPayment.TabIndex = 133
        '
        'cmbFilterAgent
        '
        Me.cmbFilterAgent.Location = New System.Drawing.Point(786, 75)
        Me.cmbFilterAgent.Name = "cmbFilterAgent"
        Me.cmbFilterAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterAgent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterAgent.Properties.Items.AddRange(New Object() {"-"})
        Me.cmbFilterAgent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbFilterAgent.Size = New System.Drawing.Size(158, 20)
        Me.cmbFilterAgent.TabIndex = 134
        '
        'txtTotalPiutangAwal
        '
        Me.txtTotalPiutangAwal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalPiutangAwal.Location = New System.Drawing.Point(181, 527)
        Me.txtTotalPiutangAwal.Name = "txtTotalPiutangAwal"
        Me.txtTotalPiutangAwal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalPiutangAwal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalPiutangAwal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalPiutangAwal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalPiutangAwal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalPiutangAwal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalPiutangAwal.Size = New System.Drawing.Size(165, 22)
        Me.txtTotalPiutangAwal.TabIndex = 173
        Me.txtTotalPiutangAwal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(16, 530)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(117, 14)
        Me.LabelControl4.TabIndex = 172
        Me.LabelControl4.Text = "Total Piutang Awal"
        '
        'txtPembayaranFee
        '
        Me.txtPembayaranFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFee.Location = New System.Drawing.Point(504, 450)
        Me.txtPembayaranFee.Name = "txtPembayaranFee"
        Me.txtPembayaranFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFee.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFee.Size = New System.Drawing.Size(165, 22)
        Me.txtPembayaranFee.TabIndex = 171
        Me.txtPembayaranFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl21.Location = New System.Drawing.Point(375, 453)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl21.TabIndex = 170
        Me.LabelControl21.Text = "Pembayaran Fee"
        '
        'txtSisaFee
        '
        Me.txtSisaFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFee.Location = New System.Drawing.Point(504, 478)
        Me.txtSisaFee.Name = "txtSisaFee"
        Me.txtSisaFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFee.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFee.Size = New System.Drawing.Size(165, 22)
        Me.txtSisaFee.TabIndex = 169
        Me.txtSisaFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(375, 481)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl13.TabIndex = 168
        Me.LabelControl13.Text = "Total Fee Awal"
        '
        'txtPembayaranCash
        '
        Me.txtPembayaranCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranCash.Location = New System.Drawing.Point(181, 499)
        Me.txtPembayaranCash.Name = "txtPembayaranCash"
        Me.txtPembayaranCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranCash.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranCash.Size = New System.Drawing.Size(165, 22)
        Me.txtPembayaranCash.TabIndex = 167
        Me.txtPembayaranCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(16, 502)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(143, 14)
        Me.LabelControl15.TabIndex = 166
        Me.LabelControl15.Text = "Total Pembayaran Cash"
        '
        'txtPembayaranBRI
        '
        Me.txtPembayaranBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranBRI.Location = New System.Drawing.Point(181, 475)
        Me.txtPembayaranBRI.Name = "txtPembayaranBRI"
        Me.txtPembayaranBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranBRI.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranBRI.Size = New System.Drawing.Size(165, 22)
        Me.txtPembayaranBRI.TabIndex = 165
        Me.txtPembayaranBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(16, 478)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(136, 14)
        Me.LabelControl16.TabIndex = 164
        Me.LabelControl16.Text = "Total Pembayaran BRI"
        '
        'txtPembayaranBCA
        '
        Me.txtPembayaranBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranBCA.Location = New System.Drawing.Point(181, 451)
        Me.txtPembayaranBCA.Name = "txtPembayaranBCA"
        Me.txtPembayaranBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranBCA.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranBCA.Size = New System.Drawing.Size(165, 22)
        Me.txtPembayaranBCA.TabIndex = 163
        Me.txtPembayaranBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Location = New System.Drawing.Point(16, 454)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(140, 14)
        Me.LabelControl17.TabIndex = 162
        Me.LabelControl17.Text = "Total Pembayaran BCA"
        '
        'txtTotalFee
        '
        Me.txtTotalFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalFee.Location = New System.Drawing.Point(504, 423)
        Me.txtTotalFee.Name = "txtTotalFee"
        Me.txtTotalFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalFee.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalFee.Properties.Appearance.Options.UseFont = True
        Me.txtTotalFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalFee.Size = New System.Drawing.Size(165, 22)
        Me.txtTotalFee.TabIndex = 161
        Me.txtTotalFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(375, 429)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl5.TabIndex = 160
        Me.LabelControl5.Text = "Sisa Fee"
        '
        'txtTotalAccount
        '
        Me.txtTotalAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalAccount.Location = New System.Drawing.Point(181, 423)
        Me.txtTotalAccount.Name = "txtTotalAccount"
        Me.txtTotalAccount.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalAccount.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalAccount.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalAccount.Properties.Appearance.Options.UseFont = True
        Me.txtTotalAccount.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalAccount.Size = New System.Drawing.Size(165, 22)
        Me.txtTotalAccount.TabIndex = 159
        Me.txtTotalAccount.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(16, 428)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl10.TabIndex = 158
        Me.LabelControl10.Text = "Sisa Piutang"
        '
        'frmPendapatanKolektor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1197, 560)
        Me.Controls.Add(Me.txtTotalPiutangAwal)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtPembayaranFee)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtSisaFee)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtPembayaranCash)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtPembayaranBRI)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtPembayaranBCA)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtTotalFee)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtTotalAccount)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cmbFilterAgent)
        Me.Controls.Add(Me.cmbFilterStatusPayment)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.ckAllLunas)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.cmbTimeDepartFilter)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.dtDateDepartFilterAkhir)
        Me.Controls.Add(Me.CKAll)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmPendapatanKolektor"
        Me.Text = "Form Pendapatan |Kolektor"
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllLunas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFilterStatusPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalPiutangAwal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
