Partial Class frmLaporanKeuangan
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTahun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBulan = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaldoCash = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaldoBRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSaldoBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txt3BulanSebelumTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txt3BulanSebelumCash = New DevExpress.XtraEditors.TextEdit()
        Me.txt3BulanSebelumBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txt3BulanSebelumBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBulanSebelumnyaTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtBulanSebelumnyaCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtBulanSebelumnyaBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtBulanSebelumnyaBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.TotalPiutangTotal = New DevExpress.XtraEditors.TextEdit()
        Me.TotalPiutangCash = New DevExpress.XtraEditors.TextEdit()
        Me.TotalPiutangBRI = New DevExpress.XtraEditors.TextEdit()
        Me.TotalPiutangBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepositBerjalanTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtDepositBerjalanCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtDepositBerjalanBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtDepositBerjalanBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBerjalanBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInvoiceTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvoiceCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvoiceBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtInvoiceBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCollectTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtCollectBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGrandTotalTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtGrandTotalCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtGrandTotalBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtGrandTotalBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBruto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaPiutang = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaidBySaldo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNet = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalKomisiAwal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCollectDP = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaldoCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaldoBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSaldoBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3BulanSebelumTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3BulanSebelumCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3BulanSebelumBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt3BulanSebelumBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBulanSebelumnyaTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBulanSebelumnyaCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBulanSebelumnyaBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBulanSebelumnyaBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPiutangTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPiutangCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPiutangBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalPiutangBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepositBerjalanTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepositBerjalanCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepositBerjalanBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepositBerjalanBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtGrandTotalTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotalBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBruto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaidBySaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKomisiAwal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCollectDP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl21.Location = New System.Drawing.Point(194, 65)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(30, 13)
        Me.LabelControl21.TabIndex = 332
        Me.LabelControl21.Text = "Tahun"
        '
        'cmbTahun
        '
        Me.cmbTahun.Location = New System.Drawing.Point(230, 62)
        Me.cmbTahun.Name = "cmbTahun"
        Me.cmbTahun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTahun.Properties.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbTahun.Size = New System.Drawing.Size(121, 20)
        Me.cmbTahun.TabIndex = 331
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl22.Location = New System.Drawing.Point(22, 65)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl22.TabIndex = 330
        Me.LabelControl22.Text = "Bulan"
        '
        'cmbBulan
        '
        Me.cmbBulan.Location = New System.Drawing.Point(57, 62)
        Me.cmbBulan.Name = "cmbBulan"
        Me.cmbBulan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBulan.Properties.Items.AddRange(New Object() {"Januari", "Pebruari", "Maret", "April", "Mei", "Juni", "Juli", "Agustus", "September", "Oktober", "Nopember", "Desember"})
        Me.cmbBulan.Size = New System.Drawing.Size(121, 20)
        Me.cmbBulan.TabIndex = 329
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(357, 62)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(91, 20)
        Me.SimpleButton3.TabIndex = 328
        Me.SimpleButton3.Text = "Refresh"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(19, 20)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 327
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(57, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(452, 11)
        Me.LabelControl2.TabIndex = 326
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk melihat pendapatan dari Samudra" & _
    " Jaya dalam sebuah periode"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(57, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(131, 17)
        Me.LabelControl1.TabIndex = 325
        Me.LabelControl1.Text = "Laporan Keuangan"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl3.Location = New System.Drawing.Point(22, 99)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl3.TabIndex = 333
        Me.LabelControl3.Text = "Pendapatan Saldo"
        '
        'txtTotalSaldo
        '
        Me.txtTotalSaldo.Location = New System.Drawing.Point(611, 125)
        Me.txtTotalSaldo.Name = "txtTotalSaldo"
        Me.txtTotalSaldo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalSaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalSaldo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalSaldo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalSaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalSaldo.Properties.ReadOnly = True
        Me.txtTotalSaldo.Size = New System.Drawing.Size(134, 22)
        Me.txtTotalSaldo.TabIndex = 341
        Me.txtTotalSaldo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(611, 103)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(35, 17)
        Me.LabelControl15.TabIndex = 340
        Me.LabelControl15.Text = "Total"
        '
        'txtSaldoCash
        '
        Me.txtSaldoCash.Location = New System.Drawing.Point(182, 125)
        Me.txtSaldoCash.Name = "txtSaldoCash"
        Me.txtSaldoCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtSaldoCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldoCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSaldoCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtSaldoCash.Properties.Appearance.Options.UseFont = True
        Me.txtSaldoCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtSaldoCash.Properties.ReadOnly = True
        Me.txtSaldoCash.Size = New System.Drawing.Size(134, 22)
        Me.txtSaldoCash.TabIndex = 339
        Me.txtSaldoCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(182, 103)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 17)
        Me.LabelControl11.TabIndex = 338
        Me.LabelControl11.Text = "Cash"
        '
        'txtSaldoBRI
        '
        Me.txtSaldoBRI.Location = New System.Drawing.Point(461, 125)
        Me.txtSaldoBRI.Name = "txtSaldoBRI"
        Me.txtSaldoBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtSaldoBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldoBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSaldoBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtSaldoBRI.Properties.Appearance.Options.UseFont = True
        Me.txtSaldoBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtSaldoBRI.Properties.ReadOnly = True
        Me.txtSaldoBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtSaldoBRI.TabIndex = 337
        Me.txtSaldoBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(461, 103)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(27, 17)
        Me.LabelControl9.TabIndex = 336
        Me.LabelControl9.Text = "BRI"
        '
        'txtSaldoBCA
        '
        Me.txtSaldoBCA.Location = New System.Drawing.Point(322, 125)
        Me.txtSaldoBCA.Name = "txtSaldoBCA"
        Me.txtSaldoBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtSaldoBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSaldoBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSaldoBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtSaldoBCA.Properties.Appearance.Options.UseFont = True
        Me.txtSaldoBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtSaldoBCA.Properties.ReadOnly = True
        Me.txtSaldoBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtSaldoBCA.TabIndex = 335
        Me.txtSaldoBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(322, 103)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(30, 17)
        Me.LabelControl10.TabIndex = 334
        Me.LabelControl10.Text = "BCA"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(22, 129)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl4.TabIndex = 342
        Me.LabelControl4.Text = "Saldo"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl5.Location = New System.Drawing.Point(22, 216)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl5.TabIndex = 343
        Me.LabelControl5.Text = "Pendapatan Piutang"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(25, 242)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(91, 14)
        Me.LabelControl6.TabIndex = 352
        Me.LabelControl6.Text = "3 Bulan Sebelum"
        '
        'txt3BulanSebelumTotal
        '
        Me.txt3BulanSebelumTotal.Location = New System.Drawing.Point(611, 238)
        Me.txt3BulanSebelumTotal.Name = "txt3BulanSebelumTotal"
        Me.txt3BulanSebelumTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt3BulanSebelumTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3BulanSebelumTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txt3BulanSebelumTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txt3BulanSebelumTotal.Properties.Appearance.Options.UseFont = True
        Me.txt3BulanSebelumTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txt3BulanSebelumTotal.Properties.ReadOnly = True
        Me.txt3BulanSebelumTotal.Size = New System.Drawing.Size(134, 22)
        Me.txt3BulanSebelumTotal.TabIndex = 351
        Me.txt3BulanSebelumTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txt3BulanSebelumCash
        '
        Me.txt3BulanSebelumCash.Location = New System.Drawing.Point(182, 238)
        Me.txt3BulanSebelumCash.Name = "txt3BulanSebelumCash"
        Me.txt3BulanSebelumCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txt3BulanSebelumCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3BulanSebelumCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txt3BulanSebelumCash.Properties.Appearance.Options.UseBackColor = True
        Me.txt3BulanSebelumCash.Properties.Appearance.Options.UseFont = True
        Me.txt3BulanSebelumCash.Properties.Appearance.Options.UseForeColor = True
        Me.txt3BulanSebelumCash.Properties.ReadOnly = True
        Me.txt3BulanSebelumCash.Size = New System.Drawing.Size(134, 22)
        Me.txt3BulanSebelumCash.TabIndex = 349
        Me.txt3BulanSebelumCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txt3BulanSebelumBRI
        '
        Me.txt3BulanSebelumBRI.Location = New System.Drawing.Point(461, 238)
        Me.txt3BulanSebelumBRI.Name = "txt3BulanSebelumBRI"
        Me.txt3BulanSebelumBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txt3BulanSebelumBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3BulanSebelumBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txt3BulanSebelumBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txt3BulanSebelumBRI.Properties.Appearance.Options.UseFont = True
        Me.txt3BulanSebelumBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txt3BulanSebelumBRI.Properties.ReadOnly = True
        Me.txt3BulanSebelumBRI.Size = New System.Drawing.Size(143, 22)
        Me.txt3BulanSebelumBRI.TabIndex = 347
        Me.txt3BulanSebelumBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txt3BulanSebelumBCA
        '
        Me.txt3BulanSebelumBCA.Location = New System.Drawing.Point(322, 238)
        Me.txt3BulanSebelumBCA.Name = "txt3BulanSebelumBCA"
        Me.txt3BulanSebelumBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txt3BulanSebelumBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3BulanSebelumBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txt3BulanSebelumBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txt3BulanSebelumBCA.Properties.Appearance.Options.UseFont = True
        Me.txt3BulanSebelumBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txt3BulanSebelumBCA.Properties.ReadOnly = True
        Me.txt3BulanSebelumBCA.Size = New System.Drawing.Size(134, 22)
        Me.txt3BulanSebelumBCA.TabIndex = 345
        Me.txt3BulanSebelumBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Location = New System.Drawing.Point(25, 269)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl14.TabIndex = 357
        Me.LabelControl14.Text = "Bulan Sebelumnya"
        '
        'txtBulanSebelumnyaTotal
        '
        Me.txtBulanSebelumnyaTotal.Location = New System.Drawing.Point(611, 265)
        Me.txtBulanSebelumnyaTotal.Name = "txtBulanSebelumnyaTotal"
        Me.txtBulanSebelumnyaTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBulanSebelumnyaTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBulanSebelumnyaTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBulanSebelumnyaTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBulanSebelumnyaTotal.Properties.Appearance.Options.UseFont = True
        Me.txtBulanSebelumnyaTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBulanSebelumnyaTotal.Properties.ReadOnly = True
        Me.txtBulanSebelumnyaTotal.Size = New System.Drawing.Size(134, 22)
        Me.txtBulanSebelumnyaTotal.TabIndex = 356
        Me.txtBulanSebelumnyaTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtBulanSebelumnyaCash
        '
        Me.txtBulanSebelumnyaCash.Location = New System.Drawing.Point(182, 265)
        Me.txtBulanSebelumnyaCash.Name = "txtBulanSebelumnyaCash"
        Me.txtBulanSebelumnyaCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtBulanSebelumnyaCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBulanSebelumnyaCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBulanSebelumnyaCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtBulanSebelumnyaCash.Properties.Appearance.Options.UseFont = True
        Me.txtBulanSebelumnyaCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtBulanSebelumnyaCash.Properties.ReadOnly = True
        Me.txtBulanSebelumnyaCash.Size = New System.Drawing.Size(134, 22)
        Me.txtBulanSebelumnyaCash.TabIndex = 355
        Me.txtBulanSebelumnyaCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtBulanSebelumnyaBRI
        '
        Me.txtBulanSebelumnyaBRI.Location = New System.Drawing.Point(461, 265)
        Me.txtBulanSebelumnyaBRI.Name = "txtBulanSebelumnyaBRI"
        Me.txtBulanSebelumnyaBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtBulanSebelumnyaBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBulanSebelumnyaBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBulanSebelumnyaBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtBulanSebelumnyaBRI.Properties.Appearance.Options.UseFont = True
        Me.txtBulanSebelumnyaBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtBulanSebelumnyaBRI.Properties.ReadOnly = True
        Me.txtBulanSebelumnyaBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtBulanSebelumnyaBRI.TabIndex = 354
        Me.txtBulanSebelumnyaBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtBulanSebelumnyaBCA
        '
        Me.txtBulanSebelumnyaBCA.Location = New System.Drawing.Point(322, 265)
        Me.txtBulanSebelumnyaBCA.Name = "txtBulanSebelumnyaBCA"
        Me.txtBulanSebelumnyaBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtBulanSebelumnyaBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBulanSebelumnyaBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBulanSebelumnyaBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtBulanSebelumnyaBCA.Properties.Appearance.Options.UseFont = True
        Me.txtBulanSebelumnyaBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtBulanSebelumnyaBCA.Properties.ReadOnly = True
        Me.txtBulanSebelumnyaBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtBulanSebelumnyaBCA.TabIndex = 353
        Me.txtBulanSebelumnyaBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl16.Location = New System.Drawing.Point(25, 297)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl16.TabIndex = 362
        Me.LabelControl16.Text = "Total"
        '
        'TotalPiutangTotal
        '
        Me.TotalPiutangTotal.Location = New System.Drawing.Point(611, 293)
        Me.TotalPiutangTotal.Name = "TotalPiutangTotal"
        Me.TotalPiutangTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TotalPiutangTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPiutangTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.TotalPiutangTotal.Properties.Appearance.Options.UseBackColor = True
        Me.TotalPiutangTotal.Properties.Appearance.Options.UseFont = True
        Me.TotalPiutangTotal.Properties.Appearance.Options.UseForeColor = True
        Me.TotalPiutangTotal.Properties.ReadOnly = True
        Me.TotalPiutangTotal.Size = New System.Drawing.Size(134, 22)
        Me.TotalPiutangTotal.TabIndex = 361
        Me.TotalPiutangTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'TotalPiutangCash
        '
        Me.TotalPiutangCash.Location = New System.Drawing.Point(182, 293)
        Me.TotalPiutangCash.Name = "TotalPiutangCash"
        Me.TotalPiutangCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalPiutangCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPiutangCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.TotalPiutangCash.Properties.Appearance.Options.UseBackColor = True
        Me.TotalPiutangCash.Properties.Appearance.Options.UseFont = True
        Me.TotalPiutangCash.Properties.Appearance.Options.UseForeColor = True
        Me.TotalPiutangCash.Properties.ReadOnly = True
        Me.TotalPiutangCash.Size = New System.Drawing.Size(134, 22)
        Me.TotalPiutangCash.TabIndex = 360
        Me.TotalPiutangCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'TotalPiutangBRI
        '
        Me.TotalPiutangBRI.Location = New System.Drawing.Point(461, 293)
        Me.TotalPiutangBRI.Name = "TotalPiutangBRI"
        Me.TotalPiutangBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalPiutangBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPiutangBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.TotalPiutangBRI.Properties.Appearance.Options.UseBackColor = True
        Me.TotalPiutangBRI.Properties.Appearance.Options.UseFont = True
        Me.TotalPiutangBRI.Properties.Appearance.Options.UseForeColor = True
        Me.TotalPiutangBRI.Properties.ReadOnly = True
        Me.TotalPiutangBRI.Size = New System.Drawing.Size(143, 22)
        Me.TotalPiutangBRI.TabIndex = 359
        Me.TotalPiutangBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'TotalPiutangBCA
        '
        Me.TotalPiutangBCA.Location = New System.Drawing.Point(322, 293)
        Me.TotalPiutangBCA.Name = "TotalPiutangBCA"
        Me.TotalPiutangBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TotalPiutangBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPiutangBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.TotalPiutangBCA.Properties.Appearance.Options.UseBackColor = True
        Me.TotalPiutangBCA.Properties.Appearance.Options.UseFont = True
        Me.TotalPiutangBCA.Properties.Appearance.Options.UseForeColor = True
        Me.TotalPiutangBCA.Properties.ReadOnly = True
        Me.TotalPiutangBCA.Size = New System.Drawing.Size(134, 22)
        Me.TotalPiutangBCA.TabIndex = 358
        Me.TotalPiutangBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl17.Location = New System.Drawing.Point(22, 157)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(131, 16)
        Me.LabelControl17.TabIndex = 363
        Me.LabelControl17.Text = "Pendapatan Deposit"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl18.Location = New System.Drawing.Point(22, 185)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl18.TabIndex = 368
        Me.LabelControl18.Text = "Deposit"
        '
        'txtDepositBerjalanTotal
        '
        Me.txtDepositBerjalanTotal.EditValue = "0"
        Me.txtDepositBerjalanTotal.Location = New System.Drawing.Point(611, 181)
        Me.txtDepositBerjalanTotal.Name = "txtDepositBerjalanTotal"
        Me.txtDepositBerjalanTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDepositBerjalanTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositBerjalanTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDepositBerjalanTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtDepositBerjalanTotal.Properties.Appearance.Options.UseFont = True
        Me.txtDepositBerjalanTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtDepositBerjalanTotal.Properties.ReadOnly = True
        Me.txtDepositBerjalanTotal.Size = New System.Drawing.Size(134, 22)
        Me.txtDepositBerjalanTotal.TabIndex = 367
        Me.txtDepositBerjalanTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtDepositBerjalanCash
        '
        Me.txtDepositBerjalanCash.EditValue = "0"
        Me.txtDepositBerjalanCash.Location = New System.Drawing.Point(182, 181)
        Me.txtDepositBerjalanCash.Name = "txtDepositBerjalanCash"
        Me.txtDepositBerjalanCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtDepositBerjalanCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositBerjalanCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDepositBerjalanCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtDepositBerjalanCash.Properties.Appearance.Options.UseFont = True
        Me.txtDepositBerjalanCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtDepositBerjalanCash.Properties.ReadOnly = True
        Me.txtDepositBerjalanCash.Size = New System.Drawing.Size(134, 22)
        Me.txtDepositBerjalanCash.TabIndex = 366
        Me.txtDepositBerjalanCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtDepositBerjalanBRI
        '
        Me.txtDepositBerjalanBRI.EditValue = "0"
        Me.txtDepositBerjalanBRI.Location = New System.Drawing.Point(461, 181)
        Me.txtDepositBerjalanBRI.Name = "txtDepositBerjalanBRI"
        Me.txtDepositBerjalanBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtDepositBerjalanBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositBerjalanBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDepositBerjalanBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtDepositBerjalanBRI.Properties.Appearance.Options.UseFont = True
        Me.txtDepositBerjalanBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtDepositBerjalanBRI.Properties.ReadOnly = True
        Me.txtDepositBerjalanBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtDepositBerjalanBRI.TabIndex = 365
        Me.txtDepositBerjalanBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtDepositBerjalanBCA
        '
        Me.txtDepositBerjalanBCA.EditValue = "0"
        Me.txtDepositBerjalanBCA.Location = New System.Drawing.Point(322, 181)
        Me.txtDepositBerjalanBCA.Name = "txtDepositBerjalanBCA"
        Me.txtDepositBerjalanBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtDepositBerjalanBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDepositBerjalanBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDepositBerjalanBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtDepositBerjalanBCA.Properties.Appearance.Options.UseFont = True
        Me.txtDepositBerjalanBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtDepositBerjalanBCA.Properties.ReadOnly = True
        Me.txtDepositBerjalanBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtDepositBerjalanBCA.TabIndex = 364
        Me.txtDepositBerjalanBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanTotal
        '
        Me.txtTotalBerjalanTotal.Location = New System.Drawing.Point(611, 402)
        Me.txtTotalBerjalanTotal.Name = "txtTotalBerjalanTotal"
        Me.txtTotalBerjalanTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBerjalanTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanTotal.Properties.ReadOnly = True
        Me.txtTotalBerjalanTotal.Size = New System.Drawing.Size(134, 22)
        Me.txtTotalBerjalanTotal.TabIndex = 382
        Me.txtTotalBerjalanTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanCash
        '
        Me.txtTotalBerjalanCash.Location = New System.Drawing.Point(182, 402)
        Me.txtTotalBerjalanCash.Name = "txtTotalBerjalanCash"
        Me.txtTotalBerjalanCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBerjalanCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanCash.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanCash.Properties.ReadOnly = True
        Me.txtTotalBerjalanCash.Size = New System.Drawing.Size(134, 22)
        Me.txtTotalBerjalanCash.TabIndex = 381
        Me.txtTotalBerjalanCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanBRI
        '
        Me.txtTotalBerjalanBRI.Location = New System.Drawing.Point(461, 402)
        Me.txtTotalBerjalanBRI.Name = "txtTotalBerjalanBRI"
        Me.txtTotalBerjalanBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBerjalanBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanBRI.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanBRI.Properties.ReadOnly = True
        Me.txtTotalBerjalanBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtTotalBerjalanBRI.TabIndex = 380
        Me.txtTotalBerjalanBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtTotalBerjalanBCA
        '
        Me.txtTotalBerjalanBCA.Location = New System.Drawing.Point(322, 402)
        Me.txtTotalBerjalanBCA.Name = "txtTotalBerjalanBCA"
        Me.txtTotalBerjalanBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalBerjalanBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBerjalanBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBerjalanBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBerjalanBCA.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBerjalanBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBerjalanBCA.Properties.ReadOnly = True
        Me.txtTotalBerjalanBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtTotalBerjalanBCA.TabIndex = 379
        Me.txtTotalBerjalanBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl19.Location = New System.Drawing.Point(25, 378)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl19.TabIndex = 378
        Me.LabelControl19.Text = "Invoice"
        '
        'txtInvoiceTotal
        '
        Me.txtInvoiceTotal.Location = New System.Drawing.Point(611, 374)
        Me.txtInvoiceTotal.Name = "txtInvoiceTotal"
        Me.txtInvoiceTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtInvoiceTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceTotal.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceTotal.Properties.ReadOnly = True
        Me.txtInvoiceTotal.Size = New System.Drawing.Size(134, 22)
        Me.txtInvoiceTotal.TabIndex = 377
        Me.txtInvoiceTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtInvoiceCash
        '
        Me.txtInvoiceCash.Location = New System.Drawing.Point(182, 374)
        Me.txtInvoiceCash.Name = "txtInvoiceCash"
        Me.txtInvoiceCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceCash.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceCash.Properties.ReadOnly = True
        Me.txtInvoiceCash.Size = New System.Drawing.Size(134, 22)
        Me.txtInvoiceCash.TabIndex = 376
        Me.txtInvoiceCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtInvoiceBRI
        '
        Me.txtInvoiceBRI.Location = New System.Drawing.Point(461, 374)
        Me.txtInvoiceBRI.Name = "txtInvoiceBRI"
        Me.txtInvoiceBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceBRI.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceBRI.Properties.ReadOnly = True
        Me.txtInvoiceBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtInvoiceBRI.TabIndex = 375
        Me.txtInvoiceBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtInvoiceBCA
        '
        Me.txtInvoiceBCA.Location = New System.Drawing.Point(322, 374)
        Me.txtInvoiceBCA.Name = "txtInvoiceBCA"
        Me.txtInvoiceBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtInvoiceBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtInvoiceBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceBCA.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceBCA.Properties.ReadOnly = True
        Me.txtInvoiceBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtInvoiceBCA.TabIndex = 374
        Me.txtInvoiceBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl20.Location = New System.Drawing.Point(25, 351)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(36, 14)
        Me.LabelControl20.TabIndex = 373
        Me.LabelControl20.Text = "Collect"
        '
        'txtCollectTotal
        '
        Me.txtCollectTotal.Location = New System.Drawing.Point(611, 347)
        Me.txtCollectTotal.Name = "txtCollectTotal"
        Me.txtCollectTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCollectTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectTotal.Properties.Appearance.Options.UseFont = True
        Me.txtCollectTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectTotal.Properties.ReadOnly = True
        Me.txtCollectTotal.Size = New System.Drawing.Size(134, 22)
        Me.txtCollectTotal.TabIndex = 372
        Me.txtCollectTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectCash
        '
        Me.txtCollectCash.Location = New System.Drawing.Point(182, 347)
        Me.txtCollectCash.Name = "txtCollectCash"
        Me.txtCollectCash.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectCash.Properties.Appearance.Options.UseFont = True
        Me.txtCollectCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectCash.Properties.ReadOnly = True
        Me.txtCollectCash.Size = New System.Drawing.Size(134, 22)
        Me.txtCollectCash.TabIndex = 371
        Me.txtCollectCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectBRI
        '
        Me.txtCollectBRI.Location = New System.Drawing.Point(461, 347)
        Me.txtCollectBRI.Name = "txtCollectBRI"
        Me.txtCollectBRI.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectBRI.Properties.Appearance.Options.UseFont = True
        Me.txtCollectBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectBRI.Properties.ReadOnly = True
        Me.txtCollectBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtCollectBRI.TabIndex = 370
        Me.txtCollectBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtCollectBCA
        '
        Me.txtCollectBCA.Location = New System.Drawing.Point(322, 347)
        Me.txtCollectBCA.Name = "txtCollectBCA"
        Me.txtCollectBCA.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.txtCollectBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectBCA.Properties.Appearance.Options.UseFont = True
        Me.txtCollectBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectBCA.Properties.ReadOnly = True
        Me.txtCollectBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtCollectBCA.TabIndex = 369
        Me.txtCollectBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl23.Location = New System.Drawing.Point(25, 406)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl23.TabIndex = 383
        Me.LabelControl23.Text = "Total"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(25, 446)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl7.TabIndex = 388
        Me.LabelControl7.Text = "Grand Total"
        '
        'txtGrandTotalTotal
        '
        Me.txtGrandTotalTotal.Location = New System.Drawing.Point(611, 442)
        Me.txtGrandTotalTotal.Name = "txtGrandTotalTotal"
        Me.txtGrandTotalTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGrandTotalTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandTotalTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtGrandTotalTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtGrandTotalTotal.Properties.Appearance.Options.UseFont = True
        Me.txtGrandTotalTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtGrandTotalTotal.Properties.ReadOnly = True
        Me.txtGrandTotalTotal.Size = New System.Drawing.Size(134, 22)
        Me.txtGrandTotalTotal.TabIndex = 387
        Me.txtGrandTotalTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtGrandTotalCash
        '
        Me.txtGrandTotalCash.Location = New System.Drawing.Point(182, 442)
        Me.txtGrandTotalCash.Name = "txtGrandTotalCash"
        Me.txtGrandTotalCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGrandTotalCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandTotalCash.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtGrandTotalCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtGrandTotalCash.Properties.Appearance.Options.UseFont = True
        Me.txtGrandTotalCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtGrandTotalCash.Properties.ReadOnly = True
        Me.txtGrandTotalCash.Size = New System.Drawing.Size(134, 22)
        Me.txtGrandTotalCash.TabIndex = 386
        Me.txtGrandTotalCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtGrandTotalBRI
        '
        Me.txtGrandTotalBRI.Location = New System.Drawing.Point(461, 442)
        Me.txtGrandTotalBRI.Name = "txtGrandTotalBRI"
        Me.txtGrandTotalBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGrandTotalBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandTotalBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtGrandTotalBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtGrandTotalBRI.Properties.Appearance.Options.UseFont = True
        Me.txtGrandTotalBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtGrandTotalBRI.Properties.ReadOnly = True
        Me.txtGrandTotalBRI.Size = New System.Drawing.Size(143, 22)
        Me.txtGrandTotalBRI.TabIndex = 385
        Me.txtGrandTotalBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtGrandTotalBCA
        '
        Me.txtGrandTotalBCA.Location = New System.Drawing.Point(322, 442)
        Me.txtGrandTotalBCA.Name = "txtGrandTotalBCA"
        Me.txtGrandTotalBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtGrandTotalBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandTotalBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtGrandTotalBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtGrandTotalBCA.Properties.Appearance.Options.UseFont = True
        Me.txtGrandTotalBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtGrandTotalBCA.Properties.ReadOnly = True
        Me.txtGrandTotalBCA.Size = New System.Drawing.Size(134, 22)
        Me.txtGrandTotalBCA.TabIndex = 384
        Me.txtGrandTotalBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(25, 595)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl8.TabIndex = 394
        Me.LabelControl8.Text = "Bruto"
        '
        'txtBruto
        '
        Me.txtBruto.Location = New System.Drawing.Point(182, 591)
        Me.txtBruto.Name = "txtBruto"
        Me.txtBruto.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtBruto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBruto.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBruto.Properties.Appearance.Options.UseBackColor = True
        Me.txtBruto.Properties.Appearance.Options.UseFont = True
        Me.txtBruto.Properties.Appearance.Options.UseForeColor = True
        Me.txtBruto.Properties.ReadOnly = True
        Me.txtBruto.Size = New System.Drawing.Size(134, 22)
        Me.txtBruto.TabIndex = 393
        Me.txtBruto.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Location = New System.Drawing.Point(25, 568)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl12.TabIndex = 392
        Me.LabelControl12.Text = "Sisa Piutang"
        '
        'txtSisaPiutang
        '
        Me.txtSisaPiutang.Location = New System.Drawing.Point(182, 564)
        Me.txtSisaPiutang.Name = "txtSisaPiutang"
        Me.txtSisaPiutang.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaPiutang.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutang.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutang.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutang.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutang.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutang.Properties.ReadOnly = True
        Me.txtSisaPiutang.Size = New System.Drawing.Size(134, 22)
        Me.txtSisaPiutang.TabIndex = 391
        Me.txtSisaPiutang.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl13.Location = New System.Drawing.Point(25, 540)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl13.TabIndex = 390
        Me.LabelControl13.Text = "Paid by Saldo"
        '
        'txtPaidBySaldo
        '
        Me.txtPaidBySaldo.Location = New System.Drawing.Point(182, 536)
        Me.txtPaidBySaldo.Name = "txtPaidBySaldo"
        Me.txtPaidBySaldo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPaidBySaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPaidBySaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPaidBySaldo.Properties.Appearance.Options.UseBackColor = True
        Me.txtPaidBySaldo.Properties.Appearance.Options.UseFont = True
        Me.txtPaidBySaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaidBySaldo.Properties.ReadOnly = True
        Me.txtPaidBySaldo.Size = New System.Drawing.Size(134, 22)
        Me.txtPaidBySaldo.TabIndex = 389
        Me.txtPaidBySaldo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl24.Location = New System.Drawing.Point(337, 536)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(25, 14)
        Me.LabelControl24.TabIndex = 398
        Me.LabelControl24.Text = "Nett"
        '
        'txtNet
        '
        Me.txtNet.Location = New System.Drawing.Point(461, 528)
        Me.txtNet.Name = "txtNet"
        Me.txtNet.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtNet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNet.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtNet.Properties.Appearance.Options.UseBackColor = True
        Me.txtNet.Properties.Appearance.Options.UseFont = True
        Me.txtNet.Properties.Appearance.Options.UseForeColor = True
        Me.txtNet.Properties.ReadOnly = True
        Me.txtNet.Size = New System.Drawing.Size(144, 22)
        Me.txtNet.TabIndex = 397
        Me.txtNet.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl25.Location = New System.Drawing.Point(336, 509)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl25.TabIndex = 396
        Me.LabelControl25.Text = "Total Komisi Awal"
        '
        'txtTotalKomisiAwal
        '
        Me.txtTotalKomisiAwal.Location = New System.Drawing.Point(461, 501)
        Me.txtTotalKomisiAwal.Name = "txtTotalKomisiAwal"
        Me.txtTotalKomisiAwal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKomisiAwal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalKomisiAwal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalKomisiAwal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalKomisiAwal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalKomisiAwal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalKomisiAwal.Properties.ReadOnly = True
        Me.txtTotalKomisiAwal.Size = New System.Drawing.Size(143, 22)
        Me.txtTotalKomisiAwal.TabIndex = 395
        Me.txtTotalKomisiAwal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl26.Location = New System.Drawing.Point(26, 329)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl26.TabIndex = 399
        Me.LabelControl26.Text = "Bulan Berjalan"
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl27.Location = New System.Drawing.Point(25, 509)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(55, 14)
        Me.LabelControl27.TabIndex = 401
        Me.LabelControl27.Text = "Collect DP"
        '
        'txtCollectDP
        '
        Me.txtCollectDP.Location = New System.Drawing.Point(182, 505)
        Me.txtCollectDP.Name = "txtCollectDP"
        Me.txtCollectDP.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCollectDP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCollectDP.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCollectDP.Properties.Appearance.Options.UseBackColor = True
        Me.txtCollectDP.Properties.Appearance.Options.UseFont = True
        Me.txtCollectDP.Properties.Appearance.Options.UseForeColor = True
        Me.txtCollectDP.Properties.ReadOnly = True
        Me.txtCollectDP.Size = New System.Drawing.Size(134, 22)
        Me.txtCollectDP.TabIndex = 400
        Me.txtCollectDP.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl28.Location = New System.Drawing.Point(337, 595)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl28.TabIndex = 403
        Me.LabelControl28.Text = "Total"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(461, 591)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(144, 22)
        Me.txtTotal.TabIndex = 402
        Me.txtTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'frmLaporanKeuangan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1283, 683)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.txtCollectDP)
        Me.Controls.Add(Me.LabelControl26)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.txtNet)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.txtTotalKomisiAwal)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtBruto)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtSisaPiutang)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtPaidBySaldo)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtGrandTotalTotal)
        Me.Controls.Add(Me.txtGrandTotalCash)
        Me.Controls.Add(Me.txtGrandTotalBRI)
        Me.Controls.Add(Me.txtGrandTotalBCA)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.txtTotalBerjalanTotal)
        Me.Controls.Add(Me.txtTotalBerjalanCash)
        Me.Controls.Add(Me.txtTotalBerjalanBRI)
        Me.Controls.Add(Me.txtTotalBerjalanBCA)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.txtInvoiceTotal)
        Me.Controls.Add(Me.txtInvoiceCash)
        Me.Controls.Add(Me.txtInvoiceBRI)
        Me.Controls.Add(Me.txtInvoiceBCA)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.txtCollectTotal)
        Me.Controls.Add(Me.txtCollectCash)
        Me.Controls.Add(Me.txtCollectBRI)
        Me.Controls.Add(Me.txtCollectBCA)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.txtDepositBerjalanTotal)
        Me.Controls.Add(Me.txtDepositBerjalanCash)
        Me.Controls.Add(Me.txtDepositBerjalanBRI)
        Me.Controls.Add(Me.txtDepositBerjalanBCA)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.TotalPiutangTotal)
        Me.Controls.Add(Me.TotalPiutangCash)
        Me.Controls.Add(Me.TotalPiutangBRI)
        Me.Controls.Add(Me.TotalPiutangBCA)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtBulanSebelumnyaTotal)
        Me.Controls.Add(Me.txtBulanSebelumnyaCash)
        Me.Controls.Add(Me.txtBulanSebelumnyaBRI)
        Me.Controls.Add(Me.txtBulanSebelumnyaBCA)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txt3BulanSebelumTotal)
        Me.Controls.Add(Me.txt3BulanSebelumCash)
        Me.Controls.Add(Me.txt3BulanSebelumBRI)
        Me.Controls.Add(Me.txt3BulanSebelumBCA)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtTotalSaldo)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtSaldoCash)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtSaldoBRI)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtSaldoBCA)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.cmbTahun)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.cmbBulan)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmLaporanKeuangan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Laporan Keuangan"
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaldoCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaldoBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaldoBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3BulanSebelumTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3BulanSebelumCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3BulanSebelumBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt3BulanSebelumBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBulanSebelumnyaTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBulanSebelumnyaCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBulanSebelumnyaBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBulanSebelumnyaBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPiutangTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPiutangCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPiutangBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalPiutangBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepositBerjalanTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepositBerjalanCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepositBerjalanBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepositBerjalanBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtGrandTotalTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotalBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBruto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaidBySaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKomisiAwal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCollectDP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
