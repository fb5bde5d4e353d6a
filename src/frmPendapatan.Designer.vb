Partial Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.CKAll = New DevExpress.XtraEditors.CheckEdit()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.dtDateDepartFilterAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahPenumpangInfant = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahPenumpang = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalBoat = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalActivity = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBroto = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalNet = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalAccount = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranCash = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranBRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFilterAgent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbFilterStatusPayment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCargo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbTimeNew = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalBerjalanTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInvoiceTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvoiceCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvoiceBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvoiceBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCollectTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCollectDPTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectDPCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectDPBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectDPBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtBruto2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaidbySaldo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBayarFeeGabung = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFeeOutTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtFeeCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtFeeBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtFeeBCA = New DevExpress.XtraEditors.TextEdit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahPenumpangInfant.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahPenumpang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBoat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalActivity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBroto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalNet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbFilterStatusPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCargo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeNew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBerjalanTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBerjalanCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBerjalanBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBerjalanBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvoiceBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectDPTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectDPCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectDPBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectDPBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBruto2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaidbySaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeOutTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(14, 122)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1424, 359)
        Me.GridData.TabIndex = 20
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
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 14)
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
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 36)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(492, 12)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk melihat pendapatan dari D'Came" & _
    "l dalam sebuah periode"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 12)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(177, 21)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Laporan Pendapatan"
        '
        'CKAll
        '
        Me.CKAll.EditValue = True
        Me.CKAll.Location = New System.Drawing.Point(525, 86)
        Me.CKAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CKAll.Name = "CKAll"
        Me.CKAll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKAll.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CKAll.Properties.Appearance.Options.UseFont = True
        Me.CKAll.Properties.Appearance.Options.UseForeColor = True
        Me.CKAll.Properties.Caption = "All"
        Me.CKAll.Size = New System.Drawing.Size(57, 24)
        Me.CKAll.TabIndex = 23
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(59, 85)
        Me.dtDateDepartFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(122, 26)
        Me.dtDateDepartFilter.TabIndex = 27
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(189, 90)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(15, 18)
        Me.LabelControl20.TabIndex = 26
        Me.LabelControl20.Text = "to"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(15, 90)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(35, 18)
        Me.LabelControl19.TabIndex = 25
        Me.LabelControl19.Text = "Date"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(1135, 82)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(118, 34)
        Me.SimpleButton3.TabIndex = 24
        Me.SimpleButton3.Text = "Refresh"
        '
        'dtDateDepartFilterAkhir
        '
        Me.dtDateDepartFilterAkhir.EditValue = Nothing
        Me.dtDateDepartFilterAkhir.Location = New System.Drawing.Point(212, 85)
        Me.dtDateDepartFilterAkhir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepartFilterAkhir.Name = "dtDateDepartFilterAkhir"
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilterAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilterAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilterAkhir.Size = New System.Drawing.Size(121, 26)
        Me.dtDateDepartFilterAkhir.TabIndex = 28
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel
        Me.SimpleButton1.Location = New System.Drawing.Point(643, 12)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(118, 34)
        Me.SimpleButton1.TabIndex = 29
        Me.SimpleButton1.Text = "Excel"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.calendar_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(1324, 385)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(61, 34)
        Me.SimpleButton2.TabIndex = 30
        Me.SimpleButton2.Text = "Pengeluaran Fee"
        Me.SimpleButton2.Visible = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = My.Resources.Resources.Actions_view_calendar_month_icon
        Me.SimpleButton4.Location = New System.Drawing.Point(1161, 12)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(147, 34)
        Me.SimpleButton4.TabIndex = 31
        Me.SimpleButton4.Text = "Bayar Account"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton5.Location = New System.Drawing.Point(890, 12)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(140, 34)
        Me.SimpleButton5.TabIndex = 32
        Me.SimpleButton5.Text = "Cetak Invoice"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(341, 90)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 18)
        Me.LabelControl3.TabIndex = 33
        Me.LabelControl3.Text = "Time"
        '
        'txtJumlahPenumpangInfant
        '
        Me.txtJumlahPenumpangInfant.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJumlahPenumpangInfant.Location = New System.Drawing.Point(1237, 654)
        Me.txtJumlahPenumpangInfant.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahPenumpangInfant.Name = "txtJumlahPenumpangInfant"
        Me.txtJumlahPenumpangInfant.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahPenumpangInfant.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPenumpangInfant.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJumlahPenumpangInfant.Properties.Appearance.Options.UseBackColor = True
        Me.txtJumlahPenumpangInfant.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPenumpangInfant.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPenumpangInfant.Size = New System.Drawing.Size(202, 26)
        Me.txtJumlahPenumpangInfant.TabIndex = 72
        Me.txtJumlahPenumpangInfant.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(1125, 661)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl6.TabIndex = 71
        Me.LabelControl6.Text = "Infant"
        '
        'txtJumlahPenumpang
        '
        Me.txtJumlahPenumpang.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtJumlahPenumpang.Location = New System.Drawing.Point(1237, 624)
        Me.txtJumlahPenumpang.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahPenumpang.Name = "txtJumlahPenumpang"
        Me.txtJumlahPenumpang.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahPenumpang.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPenumpang.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtJumlahPenumpang.Properties.Appearance.Options.UseBackColor = True
        Me.txtJumlahPenumpang.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPenumpang.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPenumpang.Size = New System.Drawing.Size(202, 26)
        Me.txtJumlahPenumpang.TabIndex = 70
        Me.txtJumlahPenumpang.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(1125, 633)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(108, 14)
        Me.LabelControl4.TabIndex = 69
        Me.LabelControl4.Text = "Total Penumpang"
        '
        'txtTotalBoat
        '
        Me.txtTotalBoat.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBoat.Location = New System.Drawing.Point(160, 494)
        Me.txtTotalBoat.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBoat.Name = "txtTotalBoat"
        Me.txtTotalBoat.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBoat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBoat.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBoat.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBoat.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBoat.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBoat.Size = New System.Drawing.Size(192, 26)
        Me.txtTotalBoat.TabIndex = 74
        Me.txtTotalBoat.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(24, 498)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl5.TabIndex = 73
        Me.LabelControl5.Text = "Total Boat "
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(26, 528)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(104, 18)
        Me.LabelControl7.TabIndex = 75
        Me.LabelControl7.Text = "Total Activity "
        '
        'txtTotalActivity
        '
        Me.txtTotalActivity.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalActivity.Location = New System.Drawing.Point(160, 523)
        Me.txtTotalActivity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalActivity.Name = "txtTotalActivity"
        Me.txtTotalActivity.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalActivity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalActivity.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalActivity.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalActivity.Properties.Appearance.Options.UseFont = True
        Me.txtTotalActivity.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalActivity.Size = New System.Drawing.Size(192, 26)
        Me.txtTotalActivity.TabIndex = 76
        Me.txtTotalActivity.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBroto
        '
        Me.txtTotalBroto.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBroto.Location = New System.Drawing.Point(1237, 590)
        Me.txtTotalBroto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBroto.Name = "txtTotalBroto"
        Me.txtTotalBroto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBroto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBroto.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBroto.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBroto.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBroto.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBroto.Size = New System.Drawing.Size(202, 26)
        Me.txtTotalBroto.TabIndex = 78
        Me.txtTotalBroto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalNet
        '
        Me.txtTotalNet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalNet.Location = New System.Drawing.Point(160, 583)
        Me.txtTotalNet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalNet.Name = "txtTotalNet"
        Me.txtTotalNet.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalNet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalNet.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalNet.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalNet.Properties.Appearance.Options.UseFont = True
        Me.txtTotalNet.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalNet.Size = New System.Drawing.Size(192, 26)
        Me.txtTotalNet.TabIndex = 80
        Me.txtTotalNet.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(26, 588)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl9.TabIndex = 79
        Me.LabelControl9.Text = "Total Net "
        '
        'txtTotalAccount
        '
        Me.txtTotalAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalAccount.Location = New System.Drawing.Point(1237, 556)
        Me.txtTotalAccount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalAccount.Name = "txtTotalAccount"
        Me.txtTotalAccount.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalAccount.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalAccount.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalAccount.Properties.Appearance.Options.UseFont = True
        Me.txtTotalAccount.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalAccount.Size = New System.Drawing.Size(202, 26)
        Me.txtTotalAccount.TabIndex = 82
        Me.txtTotalAccount.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalFee
        '
        Me.txtTotalFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalFee.Location = New System.Drawing.Point(1035, 364)
        Me.txtTotalFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalFee.Name = "txtTotalFee"
        Me.txtTotalFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalFee.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalFee.Properties.Appearance.Options.UseFont = True
        Me.txtTotalFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalFee.Size = New System.Drawing.Size(192, 26)
        Me.txtTotalFee.TabIndex = 84
        Me.txtTotalFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtTotalFee.Visible = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(885, 369)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl11.TabIndex = 83
        Me.LabelControl11.Text = "Sisa Fee"
        Me.LabelControl11.Visible = False
        '
        'txtSisaFee
        '
        Me.txtSisaFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFee.Location = New System.Drawing.Point(160, 618)
        Me.txtSisaFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaFee.Name = "txtSisaFee"
        Me.txtSisaFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFee.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFee.Size = New System.Drawing.Size(192, 26)
        Me.txtSisaFee.TabIndex = 153
        Me.txtSisaFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(26, 622)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl13.TabIndex = 152
        Me.LabelControl13.Text = "Total Fee Awal"
        '
        'txtPembayaranCash
        '
        Me.txtPembayaranCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranCash.Location = New System.Drawing.Point(1035, 295)
        Me.txtPembayaranCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranCash.Name = "txtPembayaranCash"
        Me.txtPembayaranCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranCash.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranCash.Size = New System.Drawing.Size(192, 26)
        Me.txtPembayaranCash.TabIndex = 147
        Me.txtPembayaranCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtPembayaranCash.Visible = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(842, 298)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(175, 18)
        Me.LabelControl15.TabIndex = 146
        Me.LabelControl15.Text = "Total Pembayaran Cash"
        Me.LabelControl15.Visible = False
        '
        'txtPembayaranBRI
        '
        Me.txtPembayaranBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranBRI.Location = New System.Drawing.Point(1035, 265)
        Me.txtPembayaranBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranBRI.Name = "txtPembayaranBRI"
        Me.txtPembayaranBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranBRI.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranBRI.Size = New System.Drawing.Size(192, 26)
        Me.txtPembayaranBRI.TabIndex = 145
        Me.txtPembayaranBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtPembayaranBRI.Visible = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(842, 268)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(167, 18)
        Me.LabelControl16.TabIndex = 144
        Me.LabelControl16.Text = "Total Pembayaran BRI"
        Me.LabelControl16.Visible = False
        '
        'txtPembayaranBCA
        '
        Me.txtPembayaranBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranBCA.Location = New System.Drawing.Point(1035, 235)
        Me.txtPembayaranBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranBCA.Name = "txtPembayaranBCA"
        Me.txtPembayaranBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranBCA.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranBCA.Size = New System.Drawing.Size(192, 26)
        Me.txtPembayaranBCA.TabIndex = 143
        Me.txtPembayaranBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtPembayaranBCA.Visible = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Location = New System.Drawing.Point(842, 239)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(169, 18)
        Me.LabelControl17.TabIndex = 142
        Me.LabelControl17.Text = "Total Pembayaran BCA"
        Me.LabelControl17.Visible = False
        '
        'txtPembayaranFee
        '
        Me.txtPembayaranFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFee.Location = New System.Drawing.Point(1035, 330)
        Me.txtPembayaranFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFee.Name = "txtPembayaranFee"
        Me.txtPembayaranFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFee.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFee.Size = New System.Drawing.Size(192, 26)
        Me.txtPembayaranFee.TabIndex = 155
        Me.txtPembayaranFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtPembayaranFee.Visible = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl21.Location = New System.Drawing.Point(884, 334)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(124, 18)
        Me.LabelControl21.TabIndex = 154
        Me.LabelControl21.Text = "Pembayaran Fee"
        Me.LabelControl21.Visible = False
        '
        'cmbFilterAgent
        '
        Me.cmbFilterAgent.Location = New System.Drawing.Point(944, 87)
        Me.cmbFilterAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFilterAgent.Name = "cmbFilterAgent"
        Me.cmbFilterAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterAgent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterAgent.Properties.Items.AddRange(New Object() {"-"})
        Me.cmbFilterAgent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFilterAgent.Size = New System.Drawing.Size(184, 22)
        Me.cmbFilterAgent.TabIndex = 159
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl14.Location = New System.Drawing.Point(849, 90)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl14.TabIndex = 158
        Me.LabelControl14.Text = "Filter Agent"
        '
        'cmbFilterStatusPayment
        '
        Me.cmbFilterStatusPayment.Location = New System.Drawing.Point(712, 87)
        Me.cmbFilterStatusPayment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbFilterStatusPayment.Name = "cmbFilterStatusPayment"
        Me.cmbFilterStatusPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterStatusPayment.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterStatusPayment.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterStatusPayment.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterStatusPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterStatusPayment.Properties.Items.AddRange(New Object() {"-", "Piutang", "Fee"})
        Me.cmbFilterStatusPayment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbFilterStatusPayment.Size = New System.Drawing.Size(121, 22)
        Me.cmbFilterStatusPayment.TabIndex = 161
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl18.Location = New System.Drawing.Point(589, 90)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(117, 18)
        Me.LabelControl18.TabIndex = 160
        Me.LabelControl18.Text = "Status Payment"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(1260, 82)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(178, 34)
        Me.SimpleButton6.TabIndex = 162
        Me.SimpleButton6.Text = "Filter tanggal Bayar"
        '
        'txtCargo
        '
        Me.txtCargo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCargo.Location = New System.Drawing.Point(160, 553)
        Me.txtCargo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCargo.Name = "txtCargo"
        Me.txtCargo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCargo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCargo.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCargo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCargo.Properties.Appearance.Options.UseFont = True
        Me.txtCargo.Properties.Appearance.Options.UseForeColor = True
        Me.txtCargo.Size = New System.Drawing.Size(192, 26)
        Me.txtCargo.TabIndex = 164
        Me.txtCargo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl22.Location = New System.Drawing.Point(26, 558)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(86, 18)
        Me.LabelControl22.TabIndex = 163
        Me.LabelControl22.Text = "Total Cargo"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Location = New System.Drawing.Point(1324, 256)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(82, 27)
        Me.SimpleButton7.TabIndex = 165
        Me.SimpleButton7.Text = "Cargo"
        Me.SimpleButton7.Visible = False
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.Location = New System.Drawing.Point(1324, 289)
        Me.SimpleButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(82, 27)
        Me.SimpleButton8.TabIndex = 166
        Me.SimpleButton8.Text = "Agent"
        Me.SimpleButton8.Visible = False
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.Image = My.Resources.Resources.Actions_dialog_ok_apply_icon
        Me.SimpleButton9.Location = New System.Drawing.Point(768, 12)
        Me.SimpleButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(117, 34)
        Me.SimpleButton9.TabIndex = 167
        Me.SimpleButton9.Text = "Balance"
        '
        'cmbTimeNew
        '
        Me.cmbTimeNew.Location = New System.Drawing.Point(385, 85)
        Me.cmbTimeNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTimeNew.Name = "cmbTimeNew"
        Me.cmbTimeNew.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cmbTimeNew.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeNew.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeNew.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeNew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeNew.Size = New System.Drawing.Size(138, 26)
        Me.cmbTimeNew.TabIndex = 168
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.Image = My.Resources.Resources.Documents_icon
        Me.SimpleButton10.Location = New System.Drawing.Point(1037, 12)
        Me.SimpleButton10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(118, 34)
        Me.SimpleButton10.TabIndex = 169
        Me.SimpleButton10.Text = "Re-Print"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Location = New System.Drawing.Point(372, 623)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(33, 18)
        Me.LabelControl23.TabIndex = 414
        Me.LabelControl23.Text = "Total"
        '
        'txtTotalBerjalanTotal
        '
        Me.txtTotalBerjalanTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBerjalanTotal.Location = New System.Drawing.Point(948, 619)
        Me.txtTotalBerjalanTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBerjalanTotal.Name = "txtTotalBerjalanTotal"
        Me.txtTotalBerjalanTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBerjalanTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanTotal.Properties.ReadOnly = True
        Me.txtTotalBerjalanTotal.Size = New System.Drawing.Size(156, 26)
        Me.txtTotalBerjalanTotal.TabIndex = 413
        Me.txtTotalBerjalanTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanCash
        '
        Me.txtTotalBerjalanCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBerjalanCash.Location = New System.Drawing.Point(448, 619)
        Me.txtTotalBerjalanCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBerjalanCash.Name = "txtTotalBerjalanCash"
        Me.txtTotalBerjalanCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBerjalanCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanCash.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanCash.Properties.ReadOnly = True
        Me.txtTotalBerjalanCash.Size = New System.Drawing.Size(156, 26)
        Me.txtTotalBerjalanCash.TabIndex = 412
        Me.txtTotalBerjalanCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanBRI
        '
        Me.txtTotalBerjalanBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBerjalanBRI.Location = New System.Drawing.Point(773, 619)
        Me.txtTotalBerjalanBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBerjalanBRI.Name = "txtTotalBerjalanBRI"
        Me.txtTotalBerjalanBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBerjalanBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanBRI.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanBRI.Properties.ReadOnly = True
        Me.txtTotalBerjalanBRI.Size = New System.Drawing.Size(167, 26)
        Me.txtTotalBerjalanBRI.TabIndex = 411
        Me.txtTotalBerjalanBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanBCA
        '
        Me.txtTotalBerjalanBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBerjalanBCA.Location = New System.Drawing.Point(611, 619)
        Me.txtTotalBerjalanBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBerjalanBCA.Name = "txtTotalBerjalanBCA"
        Me.txtTotalBerjalanBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBerjalanBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanBCA.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanBCA.Properties.ReadOnly = True
        Me.txtTotalBerjalanBCA.Size = New System.Drawing.Size(156, 26)
        Me.txtTotalBerjalanBCA.TabIndex = 410
        Me.txtTotalBerjalanBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Location = New System.Drawing.Point(372, 588)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(47, 18)
        Me.LabelControl24.TabIndex = 409
        Me.LabelControl24.Text = "Invoice"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInvoiceTotal.Location = New System.Drawing.Point(948, 585)
        Me.txtInvoiceTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtInvoiceTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceTotal.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceTotal.Properties.ReadOnly = True
        Me.txtInvoiceTotal.Size = New System.Drawing.Size(156, 26)
        Me.txtInvoiceTotal.TabIndex = 408
        Me.txtInvoiceTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtInvoiceCash
        '
        Me.txtInvoiceCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInvoiceCash.Location = New System.Drawing.Point(448, 585)
        Me.txtInvoiceCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInvoiceCash.Name = "txtInvoiceCash"
        Me.txtInvoiceCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceCash.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceCash.Properties.ReadOnly = True
        Me.txtInvoiceCash.Size = New System.Drawing.Size(156, 26)
        Me.txtInvoiceCash.TabIndex = 407
        Me.txtInvoiceCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtInvoiceBRI
        '
        Me.txtInvoiceBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInvoiceBRI.Location = New System.Drawing.Point(773, 585)
        Me.txtInvoiceBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInvoiceBRI.Name = "txtInvoiceBRI"
        Me.txtInvoiceBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceBRI.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceBRI.Properties.ReadOnly = True
        Me.txtInvoiceBRI.Size = New System.Drawing.Size(167, 26)
        Me.txtInvoiceBRI.TabIndex = 406
        Me.txtInvoiceBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtInvoiceBCA
        '
        Me.txtInvoiceBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInvoiceBCA.Location = New System.Drawing.Point(611, 585)
        Me.txtInvoiceBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtInvoiceBCA.Name = "txtInvoiceBCA"
        Me.txtInvoiceBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceBCA.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceBCA.Properties.ReadOnly = True
        Me.txtInvoiceBCA.Size = New System.Drawing.Size(156, 26)
        Me.txtInvoiceBCA.TabIndex = 405
        Me.txtInvoiceBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl25.Location = New System.Drawing.Point(372, 555)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(41, 18)
        Me.LabelControl25.TabIndex = 404
        Me.LabelControl25.Text = "Collect"
        '
        'txtCollectTotal
        '
        Me.txtCollectTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectTotal.Location = New System.Drawing.Point(948, 551)
        Me.txtCollectTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectTotal.Name = "txtCollectTotal"
        Me.txtCollectTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCollectTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectTotal.Properties.Appearance.Options.UseFont = True
        Me.txtCollectTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectTotal.Properties.ReadOnly = True
        Me.txtCollectTotal.Size = New System.Drawing.Size(156, 26)
        Me.txtCollectTotal.TabIndex = 403
        Me.txtCollectTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectCash
        '
        Me.txtCollectCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectCash.Location = New System.Drawing.Point(448, 551)
        Me.txtCollectCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectCash.Name = "txtCollectCash"
        Me.txtCollectCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectCash.Properties.Appearance.Options.UseFont = True
        Me.txtCollectCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectCash.Properties.ReadOnly = True
        Me.txtCollectCash.Size = New System.Drawing.Size(156, 26)
        Me.txtCollectCash.TabIndex = 402
        Me.txtCollectCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectBRI
        '
        Me.txtCollectBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectBRI.Location = New System.Drawing.Point(773, 551)
        Me.txtCollectBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectBRI.Name = "txtCollectBRI"
        Me.txtCollectBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectBRI.Properties.Appearance.Options.UseFont = True
        Me.txtCollectBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectBRI.Properties.ReadOnly = True
        Me.txtCollectBRI.Size = New System.Drawing.Size(167, 26)
        Me.txtCollectBRI.TabIndex = 401
        Me.txtCollectBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectBCA
        '
        Me.txtCollectBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectBCA.Location = New System.Drawing.Point(611, 551)
        Me.txtCollectBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectBCA.Name = "txtCollectBCA"
        Me.txtCollectBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectBCA.Properties.Appearance.Options.UseFont = True
        Me.txtCollectBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectBCA.Properties.ReadOnly = True
        Me.txtCollectBCA.Size = New System.Drawing.Size(156, 26)
        Me.txtCollectBCA.TabIndex = 400
        Me.txtCollectBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl26
        '
        Me.LabelControl26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl26.Location = New System.Drawing.Point(948, 489)
        Me.LabelControl26.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(43, 21)
        Me.LabelControl26.TabIndex = 418
        Me.LabelControl26.Text = "Total"
        '
        'LabelControl27
        '
        Me.LabelControl27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl27.Location = New System.Drawing.Point(448, 489)
        Me.LabelControl27.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(41, 21)
        Me.LabelControl27.TabIndex = 417
        Me.LabelControl27.Text = "Cash"
        '
        'LabelControl28
        '
        Me.LabelControl28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl28.Location = New System.Drawing.Point(773, 489)
        Me.LabelControl28.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(32, 21)
        Me.LabelControl28.TabIndex = 416
        Me.LabelControl28.Text = "BRI"
        '
        'LabelControl29
        '
        Me.LabelControl29.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl29.Location = New System.Drawing.Point(611, 489)
        Me.LabelControl29.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(35, 21)
        Me.LabelControl29.TabIndex = 415
        Me.LabelControl29.Text = "BCA"
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl30.Location = New System.Drawing.Point(372, 521)
        Me.LabelControl30.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl30.TabIndex = 423
        Me.LabelControl30.Text = "Collect DP"
        '
        'txtCollectDPTotal
        '
        Me.txtCollectDPTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectDPTotal.Location = New System.Drawing.Point(948, 517)
        Me.txtCollectDPTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectDPTotal.Name = "txtCollectDPTotal"
        Me.txtCollectDPTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCollectDPTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectDPTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectDPTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectDPTotal.Properties.Appearance.Options.UseFont = True
        Me.txtCollectDPTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectDPTotal.Properties.ReadOnly = True
        Me.txtCollectDPTotal.Size = New System.Drawing.Size(156, 26)
        Me.txtCollectDPTotal.TabIndex = 422
        Me.txtCollectDPTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectDPCash
        '
        Me.txtCollectDPCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectDPCash.Location = New System.Drawing.Point(448, 517)
        Me.txtCollectDPCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectDPCash.Name = "txtCollectDPCash"
        Me.txtCollectDPCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectDPCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectDPCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectDPCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectDPCash.Properties.Appearance.Options.UseFont = True
        Me.txtCollectDPCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectDPCash.Properties.ReadOnly = True
        Me.txtCollectDPCash.Size = New System.Drawing.Size(156, 26)
        Me.txtCollectDPCash.TabIndex = 421
        Me.txtCollectDPCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectDPBRI
        '
        Me.txtCollectDPBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectDPBRI.Location = New System.Drawing.Point(773, 517)
        Me.txtCollectDPBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectDPBRI.Name = "txtCollectDPBRI"
        Me.txtCollectDPBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectDPBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectDPBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectDPBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectDPBRI.Properties.Appearance.Options.UseFont = True
        Me.txtCollectDPBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectDPBRI.Properties.ReadOnly = True
        Me.txtCollectDPBRI.Size = New System.Drawing.Size(167, 26)
        Me.txtCollectDPBRI.TabIndex = 420
        Me.txtCollectDPBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectDPBCA
        '
        Me.txtCollectDPBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCollectDPBCA.Location = New System.Drawing.Point(611, 517)
        Me.txtCollectDPBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCollectDPBCA.Name = "txtCollectDPBCA"
        Me.txtCollectDPBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectDPBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectDPBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectDPBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectDPBCA.Properties.Appearance.Options.UseFont = True
        Me.txtCollectDPBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectDPBCA.Properties.ReadOnly = True
        Me.txtCollectDPBCA.Size = New System.Drawing.Size(156, 26)
        Me.txtCollectDPBCA.TabIndex = 419
        Me.txtCollectDPBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtBruto2
        '
        Me.txtBruto2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBruto2.Location = New System.Drawing.Point(160, 652)
        Me.txtBruto2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBruto2.Name = "txtBruto2"
        Me.txtBruto2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBruto2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBruto2.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBruto2.Properties.Appearance.Options.UseBackColor = True
        Me.txtBruto2.Properties.Appearance.Options.UseFont = True
        Me.txtBruto2.Properties.Appearance.Options.UseForeColor = True
        Me.txtBruto2.Size = New System.Drawing.Size(192, 26)
        Me.txtBruto2.TabIndex = 425
        Me.txtBruto2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl32
        '
        Me.LabelControl32.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl32.Location = New System.Drawing.Point(26, 656)
        Me.LabelControl32.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(38, 18)
        Me.LabelControl32.TabIndex = 424
        Me.LabelControl32.Text = "Total"
        '
        'LabelControl31
        '
        Me.LabelControl31.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl31.Location = New System.Drawing.Point(1125, 524)
        Me.LabelControl31.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(86, 18)
        Me.LabelControl31.TabIndex = 431
        Me.LabelControl31.Text = "Paid by Saldo"
        '
        'txtPaidbySaldo
        '
        Me.txtPaidbySaldo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPaidbySaldo.Location = New System.Drawing.Point(1237, 521)
        Me.txtPaidbySaldo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPaidbySaldo.Name = "txtPaidbySaldo"
        Me.txtPaidbySaldo.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtPaidbySaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaidbySaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPaidbySaldo.Properties.Appearance.Options.UseBackColor = True
        Me.txtPaidbySaldo.Properties.Appearance.Options.UseFont = True
        Me.txtPaidbySaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaidbySaldo.Properties.ReadOnly = True
        Me.txtPaidbySaldo.Size = New System.Drawing.Size(202, 26)
        Me.txtPaidbySaldo.TabIndex = 430
        Me.txtPaidbySaldo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl33
        '
        Me.LabelControl33.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl33.Location = New System.Drawing.Point(1125, 592)
        Me.LabelControl33.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(35, 18)
        Me.LabelControl33.TabIndex = 429
        Me.LabelControl33.Text = "Bruto"
        '
        'LabelControl34
        '
        Me.LabelControl34.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl34.Location = New System.Drawing.Point(1125, 559)
        Me.LabelControl34.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(77, 18)
        Me.LabelControl34.TabIndex = 427
        Me.LabelControl34.Text = "Sisa Piutang"
        '
        'btnBayarFeeGabung
        '
        Me.btnBayarFeeGabung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBayarFeeGabung.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBayarFeeGabung.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnBayarFeeGabung.Appearance.Options.UseFont = True
        Me.btnBayarFeeGabung.Appearance.Options.UseForeColor = True
        Me.btnBayarFeeGabung.Image = My.Resources.Resources.btnSave
        Me.btnBayarFeeGabung.Location = New System.Drawing.Point(1314, 12)
        Me.btnBayarFeeGabung.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBayarFeeGabung.Name = "btnBayarFeeGabung"
        Me.btnBayarFeeGabung.Size = New System.Drawing.Size(124, 34)
        Me.btnBayarFeeGabung.TabIndex = 432
        Me.btnBayarFeeGabung.Text = "Bayar Fee"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(372, 658)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl8.TabIndex = 433
        Me.LabelControl8.Text = "Fee Out"
        '
        'txtFeeOutTotal
        '
        Me.txtFeeOutTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeOutTotal.Location = New System.Drawing.Point(948, 653)
        Me.txtFeeOutTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeOutTotal.Name = "txtFeeOutTotal"
        Me.txtFeeOutTotal.Properties.Appearance.BackColor = System.Drawing.Color.Purple
        Me.txtFeeOutTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeOutTotal.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtFeeOutTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeOutTotal.Properties.Appearance.Options.UseFont = True
        Me.txtFeeOutTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeOutTotal.Properties.ReadOnly = True
        Me.txtFeeOutTotal.Size = New System.Drawing.Size(156, 26)
        Me.txtFeeOutTotal.TabIndex = 437
        Me.txtFeeOutTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtFeeCash
        '
        Me.txtFeeCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeCash.Location = New System.Drawing.Point(448, 654)
        Me.txtFeeCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeCash.Name = "txtFeeCash"
        Me.txtFeeCash.Properties.Appearance.BackColor = System.Drawing.Color.Purple
        Me.txtFeeCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeCash.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtFeeCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeCash.Properties.Appearance.Options.UseFont = True
        Me.txtFeeCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeCash.Properties.ReadOnly = True
        Me.txtFeeCash.Size = New System.Drawing.Size(156, 26)
        Me.txtFeeCash.TabIndex = 436
        Me.txtFeeCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtFeeBRI
        '
        Me.txtFeeBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeBRI.Location = New System.Drawing.Point(773, 654)
        Me.txtFeeBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeBRI.Name = "txtFeeBRI"
        Me.txtFeeBRI.Properties.Appearance.BackColor = System.Drawing.Color.Purple
        Me.txtFeeBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeBRI.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtFeeBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeBRI.Properties.Appearance.Options.UseFont = True
        Me.txtFeeBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeBRI.Properties.ReadOnly = True
        Me.txtFeeBRI.Size = New System.Drawing.Size(167, 26)
        Me.txtFeeBRI.TabIndex = 435
        Me.txtFeeBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtFeeBCA
        '
        Me.txtFeeBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeBCA.Location = New System.Drawing.Point(611, 654)
        Me.txtFeeBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeBCA.Name = "txtFeeBCA"
        Me.txtFeeBCA.Properties.Appearance.BackColor = System.Drawing.Color.Purple
        Me.txtFeeBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeBCA.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtFeeBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeBCA.Properties.Appearance.Options.UseFont = True
        Me.txtFeeBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeBCA.Properties.ReadOnly = True
        Me.txtFeeBCA.Size = New System.Drawing.Size(156, 26)
        Me.txtFeeBCA.TabIndex = 434
        Me.txtFeeBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'frmPendapatan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1452, 689)
        Me.Controls.Add(Me.txtFeeOutTotal)
        Me.Controls.Add(Me.txtFeeCash)
        Me.Controls.Add(Me.txtFeeBRI)
        Me.Controls.Add(Me.txtFeeBCA)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.btnBayarFeeGabung)
        Me.Controls.Add(Me.LabelControl31)
        Me.Controls.Add(Me.txtPaidbySaldo)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.LabelControl34)
        Me.Controls.Add(Me.txtBruto2)
        Me.Controls.Add(Me.LabelControl32)
        Me.Controls.Add(Me.LabelControl30)
        Me.Controls.Add(Me.txtCollectDPTotal)
        Me.Controls.Add(Me.txtCollectDPCash)
        Me.Controls.Add(Me.txtCollectDPBRI)
        Me.Controls.Add(Me.txtCollectDPBCA)
        Me.Controls.Add(Me.LabelControl26)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.LabelControl29)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.txtTotalBerjalanTotal)
        Me.Controls.Add(Me.txtTotalBerjalanCash)
        Me.Controls.Add(Me.txtTotalBerjalanBRI)
        Me.Controls.Add(Me.txtTotalBerjalanBCA)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.txtInvoiceTotal)
        Me.Controls.Add(Me.txtInvoiceCash)
        Me.Controls.Add(Me.txtInvoiceBRI)
        Me.Controls.Add(Me.txtInvoiceBCA)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.txtCollectTotal)
        Me.Controls.Add(Me.txtCollectCash)
        Me.Controls.Add(Me.txtCollectBRI)
        Me.Controls.Add(Me.txtCollectBCA)
        Me.Controls.Add(Me.SimpleButton10)
        Me.Controls.Add(Me.cmbTimeNew)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.txtCargo)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.cmbFilterStatusPayment)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.cmbFilterAgent)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtSisaFee)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtTotalAccount)
        Me.Controls.Add(Me.txtTotalNet)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtTotalBroto)
        Me.Controls.Add(Me.txtTotalActivity)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtTotalBoat)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtJumlahPenumpangInfant)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtJumlahPenumpang)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton4)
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
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.txtPembayaranFee)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.txtPembayaranCash)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtPembayaranBRI)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtPembayaranBCA)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtTotalFee)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPendapatan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "D'Camel Fast Ferry | Laporan Pendapatan"
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahPenumpangInfant.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahPenumpang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBoat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalActivity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBroto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalNet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbFilterStatusPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCargo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeNew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBerjalanTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBerjalanCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBerjalanBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBerjalanBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectDPTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectDPCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectDPBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectDPBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBruto2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaidbySaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeOutTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
