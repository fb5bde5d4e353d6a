<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBayarFeegabung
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
        Me.btnHitungPiutangFeeAwal = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTotalKewajiban = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalKewajiban = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahBayar = New DevExpress.XtraEditors.TextEdit()
        Me.txtNamaAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomerInvoice = New DevExpress.XtraEditors.TextEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.btnBayarFee = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.dtDateDepartFilterAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.ckBayarSemua = New DevExpress.XtraEditors.CheckEdit()
        Me.ckbyAgent = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaran = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomerInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckBayarSemua.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckbyAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnHitungPiutangFeeAwal
        '
        Me.btnHitungPiutangFeeAwal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHitungPiutangFeeAwal.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnHitungPiutangFeeAwal.Appearance.Options.UseFont = True
        Me.btnHitungPiutangFeeAwal.Appearance.Options.UseForeColor = True
        Me.btnHitungPiutangFeeAwal.Image = My.Resources.Resources.History_icon
        Me.btnHitungPiutangFeeAwal.Location = New System.Drawing.Point(492, 85)
        Me.btnHitungPiutangFeeAwal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnHitungPiutangFeeAwal.Name = "btnHitungPiutangFeeAwal"
        Me.btnHitungPiutangFeeAwal.Size = New System.Drawing.Size(37, 60)
        Me.btnHitungPiutangFeeAwal.TabIndex = 345
        '
        'lblTotalKewajiban
        '
        Me.lblTotalKewajiban.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalKewajiban.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTotalKewajiban.Location = New System.Drawing.Point(24, 575)
        Me.lblTotalKewajiban.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTotalKewajiban.Name = "lblTotalKewajiban"
        Me.lblTotalKewajiban.Size = New System.Drawing.Size(127, 18)
        Me.lblTotalKewajiban.TabIndex = 342
        Me.lblTotalKewajiban.Text = "Jumlah Fee (Rp.)"
        '
        'txtTotalKewajiban
        '
        Me.txtTotalKewajiban.EditValue = "250.000"
        Me.txtTotalKewajiban.Location = New System.Drawing.Point(168, 570)
        Me.txtTotalKewajiban.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalKewajiban.Name = "txtTotalKewajiban"
        Me.txtTotalKewajiban.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalKewajiban.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseFont = True
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalKewajiban.Properties.ReadOnly = True
        Me.txtTotalKewajiban.Size = New System.Drawing.Size(177, 28)
        Me.txtTotalKewajiban.TabIndex = 337
        Me.txtTotalKewajiban.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(721, 580)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(156, 20)
        Me.LabelControl6.TabIndex = 340
        Me.LabelControl6.Text = "Jumlah di Bayarkan"
        '
        'txtJumlahBayar
        '
        Me.txtJumlahBayar.EditValue = "0"
        Me.txtJumlahBayar.Location = New System.Drawing.Point(885, 575)
        Me.txtJumlahBayar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahBayar.Name = "txtJumlahBayar"
        Me.txtJumlahBayar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold)
        Me.txtJumlahBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahBayar.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahBayar.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahBayar.Size = New System.Drawing.Size(156, 28)
        Me.txtJumlahBayar.TabIndex = 339
        Me.txtJumlahBayar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtNamaAgent
        '
        Me.txtNamaAgent.EditValue = ""
        Me.txtNamaAgent.Location = New System.Drawing.Point(567, 116)
        Me.txtNamaAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNamaAgent.Name = "txtNamaAgent"
        Me.txtNamaAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNamaAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtNamaAgent.Properties.Appearance.Options.UseFont = True
        Me.txtNamaAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaAgent.Size = New System.Drawing.Size(474, 26)
        Me.txtNamaAgent.TabIndex = 336
        Me.txtNamaAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(21, 89)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl1.TabIndex = 335
        Me.LabelControl1.Text = "Nomer FEE"
        '
        'txtNomerInvoice
        '
        Me.txtNomerInvoice.EditValue = ""
        Me.txtNomerInvoice.Location = New System.Drawing.Point(108, 84)
        Me.txtNomerInvoice.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNomerInvoice.Name = "txtNomerInvoice"
        Me.txtNomerInvoice.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNomerInvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomerInvoice.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNomerInvoice.Properties.Appearance.Options.UseBackColor = True
        Me.txtNomerInvoice.Properties.Appearance.Options.UseFont = True
        Me.txtNomerInvoice.Properties.Appearance.Options.UseForeColor = True
        Me.txtNomerInvoice.Size = New System.Drawing.Size(273, 26)
        Me.txtNomerInvoice.TabIndex = 334
        Me.txtNomerInvoice.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'GridData
        '
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(21, 169)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1020, 393)
        Me.GridData.TabIndex = 333
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'btnBayarFee
        '
        Me.btnBayarFee.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBayarFee.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnBayarFee.Appearance.Options.UseFont = True
        Me.btnBayarFee.Appearance.Options.UseForeColor = True
        Me.btnBayarFee.Image = My.Resources.Resources.switch_on_icon
        Me.btnBayarFee.Location = New System.Drawing.Point(867, 659)
        Me.btnBayarFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBayarFee.Name = "btnBayarFee"
        Me.btnBayarFee.Size = New System.Drawing.Size(174, 47)
        Me.btnBayarFee.TabIndex = 328
        Me.btnBayarFee.Text = "Proses Bayar Fee"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(567, 90)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl5.TabIndex = 332
        Me.LabelControl5.Text = "Agent"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(18, 21)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 331
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(62, 43)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(453, 18)
        Me.LabelControl2.TabIndex = 330
        Me.LabelControl2.Text = "Halaman ini digunakan oleh accounting untuk mebayar Fee Gabungan"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblStatusKontrol.Location = New System.Drawing.Point(62, 20)
        Me.lblStatusKontrol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(254, 24)
        Me.lblStatusKontrol.TabIndex = 329
        Me.lblStatusKontrol.Text = "Pembayaran Fee Gabung"
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.Image = My.Resources.Resources.switch_on_icon
        Me.btnRefresh.Location = New System.Drawing.Point(387, 85)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(99, 60)
        Me.btnRefresh.TabIndex = 327
        Me.btnRefresh.Text = "Refresh"
        '
        'dtDateDepartFilterAkhir
        '
        Me.dtDateDepartFilterAkhir.EditValue = Nothing
        Me.dtDateDepartFilterAkhir.Location = New System.Drawing.Point(260, 119)
        Me.dtDateDepartFilterAkhir.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepartFilterAkhir.Name = "dtDateDepartFilterAkhir"
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilterAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilterAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilterAkhir.Size = New System.Drawing.Size(121, 26)
        Me.dtDateDepartFilterAkhir.TabIndex = 349
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(107, 119)
        Me.dtDateDepartFilter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(122, 26)
        Me.dtDateDepartFilter.TabIndex = 348
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(237, 124)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(15, 18)
        Me.LabelControl20.TabIndex = 347
        Me.LabelControl20.Text = "to"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(21, 124)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl19.TabIndex = 346
        Me.LabelControl19.Text = "Tanggal"
        '
        'ckBayarSemua
        '
        Me.ckBayarSemua.Location = New System.Drawing.Point(351, 569)
        Me.ckBayarSemua.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ckBayarSemua.Name = "ckBayarSemua"
        Me.ckBayarSemua.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.ckBayarSemua.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckBayarSemua.Properties.Appearance.Options.UseFont = True
        Me.ckBayarSemua.Properties.Appearance.Options.UseForeColor = True
        Me.ckBayarSemua.Properties.Caption = "Bayar Semua FEE"
        Me.ckBayarSemua.Size = New System.Drawing.Size(182, 27)
        Me.ckBayarSemua.TabIndex = 350
        '
        'ckbyAgent
        '
        Me.ckbyAgent.Location = New System.Drawing.Point(860, 90)
        Me.ckbyAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ckbyAgent.Name = "ckbyAgent"
        Me.ckbyAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ckbyAgent.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckbyAgent.Properties.Appearance.Options.UseFont = True
        Me.ckbyAgent.Properties.Appearance.Options.UseForeColor = True
        Me.ckbyAgent.Properties.Caption = "Cari berdasarkan Agent"
        Me.ckbyAgent.Size = New System.Drawing.Size(180, 21)
        Me.ckbyAgent.TabIndex = 353
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(721, 616)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(136, 18)
        Me.LabelControl13.TabIndex = 355
        Me.LabelControl13.Text = "Jenis Pembayaran"
        '
        'cmbJenisPembayaran
        '
        Me.cmbJenisPembayaran.EditValue = "Cash"
        Me.cmbJenisPembayaran.Location = New System.Drawing.Point(885, 611)
        Me.cmbJenisPembayaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbJenisPembayaran.Name = "cmbJenisPembayaran"
        Me.cmbJenisPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaran.Properties.Items.AddRange(New Object() {"Cash", "Bank BCA", "Bank BRI"})
        Me.cmbJenisPembayaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaran.Size = New System.Drawing.Size(155, 28)
        Me.cmbJenisPembayaran.TabIndex = 354
        '
        'frmBayarFeegabung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1053, 730)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.cmbJenisPembayaran)
        Me.Controls.Add(Me.ckbyAgent)
        Me.Controls.Add(Me.ckBayarSemua)
        Me.Controls.Add(Me.dtDateDepartFilterAkhir)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.btnHitungPiutangFeeAwal)
        Me.Controls.Add(Me.lblTotalKewajiban)
        Me.Controls.Add(Me.txtTotalKewajiban)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtJumlahBayar)
        Me.Controls.Add(Me.txtNamaAgent)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtNomerInvoice)
        Me.Controls.Add(Me.btnBayarFee)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Controls.Add(Me.btnRefresh)
        Me.Name = "frmBayarFeegabung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Bayar Fee Gabung"
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomerInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckBayarSemua.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckbyAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnHitungPiutangFeeAwal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTotalKewajiban As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalKewajiban As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahBayar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNamaAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNomerInvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents btnBayarFee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtDateDepartFilterAkhir As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckBayarSemua As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckbyAgent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaran As DevExpress.XtraEditors.ComboBoxEdit
End Class
