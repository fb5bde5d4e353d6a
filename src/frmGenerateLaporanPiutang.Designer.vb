Partial Class frmGenerateLaporanPiutang
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.lblDownPayment = New DevExpress.XtraEditors.LabelControl
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.GridData = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.lblKeterangan = New DevExpress.XtraEditors.LabelControl
        Me.cmbBulan = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.cmbTahun = New DevExpress.XtraEditors.ComboBoxEdit
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtBCALalu = New DevExpress.XtraEditors.TextEdit
        Me.txtBCASebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtBCABerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtBCATotal = New DevExpress.XtraEditors.TextEdit
        Me.txtBRITotal = New DevExpress.XtraEditors.TextEdit
        Me.txtBRIBerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtBRISebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtBriLalu = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.txtCashTotal = New DevExpress.XtraEditors.TextEdit
        Me.txtCashBerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtCashSebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtCashLalu = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.txtSisaPiutanGTotal = New DevExpress.XtraEditors.TextEdit
        Me.txtSisaPiutangBerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtSisaPiutangSebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtSisaPiutangLalu = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtSisaFeeTotal = New DevExpress.XtraEditors.TextEdit
        Me.txtSisaFeeBerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtSisaFeeSebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtSisaFeeLalu = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.txtPembayaranFeeTotal = New DevExpress.XtraEditors.TextEdit
        Me.txtPembayaranFeeBerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtPembayaranFeeSebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtPembayaranFeeLalu = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.txtTotalGrandTotal = New DevExpress.XtraEditors.TextEdit
        Me.txtTotalBulanBerjalan = New DevExpress.XtraEditors.TextEdit
        Me.txtTotalBulanSebelum = New DevExpress.XtraEditors.TextEdit
        Me.txtTotalBulanLalu = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCALalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCASebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCABerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCATotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBRITotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBRIBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBRISebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBriLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutanGTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutangBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutangSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutangLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(11, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 9
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(49, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(520, 14)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Form ini digunakan oleh accounting untuk melakukan generate laporan piutang 3 bul" & _
            "an terakhir"
        '
        'lblDownPayment
        '
        Me.lblDownPayment.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblDownPayment.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblDownPayment.Location = New System.Drawing.Point(49, 12)
        Me.lblDownPayment.Name = "lblDownPayment"
        Me.lblDownPayment.Size = New System.Drawing.Size(289, 17)
        Me.lblDownPayment.TabIndex = 7
        Me.lblDownPayment.Text = "Form Generate Laporan Piutang (3 Bulan)"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.News_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(12, 65)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(124, 39)
        Me.SimpleButton6.TabIndex = 32
        Me.SimpleButton6.Text = "Hitung Piutang"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(142, 65)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(86, 39)
        Me.SimpleButton3.TabIndex = 31
        Me.SimpleButton3.Text = "Refresh"
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridData.Location = New System.Drawing.Point(12, 110)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1144, 312)
        Me.GridData.TabIndex = 33
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(420, 81)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(736, 23)
        Me.ProgressBar1.TabIndex = 34
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(420, 65)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(113, 14)
        Me.LabelControl1.TabIndex = 35
        Me.LabelControl1.Text = "Loading Proses....."
        '
        'lblKeterangan
        '
        Me.lblKeterangan.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeterangan.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblKeterangan.Location = New System.Drawing.Point(539, 65)
        Me.lblKeterangan.Name = "lblKeterangan"
        Me.lblKeterangan.Size = New System.Drawing.Size(6, 14)
        Me.lblKeterangan.TabIndex = 36
        Me.lblKeterangan.Text = "-"
        '
        'cmbBulan
        '
        Me.cmbBulan.Location = New System.Drawing.Point(301, 63)
        Me.cmbBulan.Name = "cmbBulan"
        Me.cmbBulan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBulan.Properties.Items.AddRange(New Object() {"Januari", "Pebruari", "Maret", "April", "Mei", "Juni", "Juli", "Agustus", "September", "Oktober", "Nopember", "Desember"})
        Me.cmbBulan.Size = New System.Drawing.Size(100, 20)
        Me.cmbBulan.TabIndex = 37
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(234, 66)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl3.TabIndex = 38
        Me.LabelControl3.Text = "Peiode Bulan"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(234, 87)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl4.TabIndex = 40
        Me.LabelControl4.Text = "Peiode Tahun"
        '
        'cmbTahun
        '
        Me.cmbTahun.Location = New System.Drawing.Point(301, 84)
        Me.cmbTahun.Name = "cmbTahun"
        Me.cmbTahun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTahun.Properties.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbTahun.Size = New System.Drawing.Size(100, 20)
        Me.cmbTahun.TabIndex = 39
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel
        Me.SimpleButton1.Location = New System.Drawing.Point(1070, 36)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(86, 39)
        Me.SimpleButton1.TabIndex = 41
        Me.SimpleButton1.Text = "Excel"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.Documents_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(978, 36)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(86, 39)
        Me.SimpleButton2.TabIndex = 42
        Me.SimpleButton2.Text = "Fix"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(11, 521)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl5.TabIndex = 70
        Me.LabelControl5.Text = "Bulan Berjalan"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(11, 495)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl6.TabIndex = 71
        Me.LabelControl6.Text = "Bulan Sebelumnya"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(11, 549)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl7.TabIndex = 72
        Me.LabelControl7.Text = "Grand Total"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(12, 469)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(65, 16)
        Me.LabelControl8.TabIndex = 73
        Me.LabelControl8.Text = "Bulan Lalu"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(161, 443)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(30, 17)
        Me.LabelControl10.TabIndex = 75
        Me.LabelControl10.Text = "BCA"
        '
        'txtBCALalu
        '
        Me.txtBCALalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCALalu.Location = New System.Drawing.Point(161, 465)
        Me.txtBCALalu.Name = "txtBCALalu"
        Me.txtBCALalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCALalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCALalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCALalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCALalu.Properties.Appearance.Options.UseFont = True
        Me.txtBCALalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCALalu.Properties.ReadOnly = True
        Me.txtBCALalu.Size = New System.Drawing.Size(130, 22)
        Me.txtBCALalu.TabIndex = 76
        Me.txtBCALalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCASebelum
        '
        Me.txtBCASebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCASebelum.Location = New System.Drawing.Point(161, 491)
        Me.txtBCASebelum.Name = "txtBCASebelum"
        Me.txtBCASebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCASebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCASebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCASebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCASebelum.Properties.Appearance.Options.UseFont = True
        Me.txtBCASebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCASebelum.Properties.ReadOnly = True
        Me.txtBCASebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtBCASebelum.TabIndex = 77
        Me.txtBCASebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCABerjalan
        '
        Me.txtBCABerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCABerjalan.Location = New System.Drawing.Point(161, 517)
        Me.txtBCABerjalan.Name = "txtBCABerjalan"
        Me.txtBCABerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCABerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCABerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCABerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCABerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtBCABerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCABerjalan.Properties.ReadOnly = True
        Me.txtBCABerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtBCABerjalan.TabIndex = 78
        Me.txtBCABerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCATotal
        '
        Me.txtBCATotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCATotal.Location = New System.Drawing.Point(161, 545)
        Me.txtBCATotal.Name = "txtBCATotal"
        Me.txtBCATotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBCATotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCATotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCATotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCATotal.Properties.Appearance.Options.UseFont = True
        Me.txtBCATotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCATotal.Properties.ReadOnly = True
        Me.txtBCATotal.Size = New System.Drawing.Size(130, 22)
        Me.txtBCATotal.TabIndex = 79
        Me.txtBCATotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRITotal
        '
        Me.txtBRITotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRITotal.Location = New System.Drawing.Point(301, 545)
        Me.txtBRITotal.Name = "txtBRITotal"
        Me.txtBRITotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBRITotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRITotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRITotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRITotal.Properties.Appearance.Options.UseFont = True
        Me.txtBRITotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRITotal.Properties.ReadOnly = True
        Me.txtBRITotal.Size = New System.Drawing.Size(130, 22)
        Me.txtBRITotal.TabIndex = 84
        Me.txtBRITotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRIBerjalan
        '
        Me.txtBRIBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRIBerjalan.Location = New System.Drawing.Point(301, 517)
        Me.txtBRIBerjalan.Name = "txtBRIBerjalan"
        Me.txtBRIBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBRIBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRIBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRIBerjalan.Properties.ReadOnly = True
        Me.txtBRIBerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtBRIBerjalan.TabIndex = 83
        Me.txtBRIBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRISebelum
        '
        Me.txtBRISebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRISebelum.Location = New System.Drawing.Point(301, 491)
        Me.txtBRISebelum.Name = "txtBRISebelum"
        Me.txtBRISebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBRISebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRISebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRISebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRISebelum.Properties.Appearance.Options.UseFont = True
        Me.txtBRISebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRISebelum.Properties.ReadOnly = True
        Me.txtBRISebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtBRISebelum.TabIndex = 82
        Me.txtBRISebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBriLalu
        '
        Me.txtBriLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBriLalu.Location = New System.Drawing.Point(301, 465)
        Me.txtBriLalu.Name = "txtBriLalu"
        Me.txtBriLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBriLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBriLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBriLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtBriLalu.Properties.Appearance.Options.UseFont = True
        Me.txtBriLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtBriLalu.Properties.ReadOnly = True
        Me.txtBriLalu.Size = New System.Drawing.Size(130, 22)
        Me.txtBriLalu.TabIndex = 81
        Me.txtBriLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(301, 443)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(27, 17)
        Me.LabelControl9.TabIndex = 80
        Me.LabelControl9.Text = "BRI"
        '
        'txtCashTotal
        '
        Me.txtCashTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashTotal.Location = New System.Drawing.Point(439, 545)
        Me.txtCashTotal.Name = "txtCashTotal"
        Me.txtCashTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCashTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashTotal.Properties.Appearance.Options.UseFont = True
        Me.txtCashTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashTotal.Properties.ReadOnly = True
        Me.txtCashTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtCashTotal.TabIndex = 89
        Me.txtCashTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashBerjalan
        '
        Me.txtCashBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashBerjalan.Location = New System.Drawing.Point(439, 517)
        Me.txtCashBerjalan.Name = "txtCashBerjalan"
        Me.txtCashBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtCashBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashBerjalan.Properties.ReadOnly = True
        Me.txtCashBerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtCashBerjalan.TabIndex = 88
        Me.txtCashBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashSebelum
        '
        Me.txtCashSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashSebelum.Location = New System.Drawing.Point(439, 491)
        Me.txtCashSebelum.Name = "txtCashSebelum"
        Me.txtCashSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtCashSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashSebelum.Properties.ReadOnly = True
        Me.txtCashSebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtCashSebelum.TabIndex = 87
        Me.txtCashSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashLalu
        '
        Me.txtCashLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashLalu.Location = New System.Drawing.Point(439, 465)
        Me.txtCashLalu.Name = "txtCashLalu"
        Me.txtCashLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashLalu.Properties.Appearance.Options.UseFont = True
        Me.txtCashLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashLalu.Properties.ReadOnly = True
        Me.txtCashLalu.Size = New System.Drawing.Size(130, 22)
        Me.txtCashLalu.TabIndex = 86
        Me.txtCashLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(439, 443)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 17)
        Me.LabelControl11.TabIndex = 85
        Me.LabelControl11.Text = "Cash"
        '
        'txtSisaPiutanGTotal
        '
        Me.txtSisaPiutanGTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutanGTotal.Location = New System.Drawing.Point(733, 545)
        Me.txtSisaPiutanGTotal.Name = "txtSisaPiutanGTotal"
        Me.txtSisaPiutanGTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaPiutanGTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutanGTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutanGTotal.Properties.ReadOnly = True
        Me.txtSisaPiutanGTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaPiutanGTotal.TabIndex = 94
        Me.txtSisaPiutanGTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangBerjalan
        '
        Me.txtSisaPiutangBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangBerjalan.Location = New System.Drawing.Point(733, 517)
        Me.txtSisaPiutangBerjalan.Name = "txtSisaPiutangBerjalan"
        Me.txtSisaPiutangBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangBerjalan.Properties.ReadOnly = True
        Me.txtSisaPiutangBerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaPiutangBerjalan.TabIndex = 93
        Me.txtSisaPiutangBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangSebelum
        '
        Me.txtSisaPiutangSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangSebelum.Location = New System.Drawing.Point(733, 491)
        Me.txtSisaPiutangSebelum.Name = "txtSisaPiutangSebelum"
        Me.txtSisaPiutangSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangSebelum.Properties.ReadOnly = True
        Me.txtSisaPiutangSebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaPiutangSebelum.TabIndex = 92
        Me.txtSisaPiutangSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangLalu
        '
        Me.txtSisaPiutangLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangLalu.Location = New System.Drawing.Point(733, 465)
        Me.txtSisaPiutangLalu.Name = "txtSisaPiutangLalu"
        Me.txtSisaPiutangLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangLalu.Properties.ReadOnly = True
        Me.txtSisaPiutangLalu.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaPiutangLalu.TabIndex = 91
        Me.txtSisaPiutangLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(733, 443)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl12.TabIndex = 90
        Me.LabelControl12.Text = "Sisa Piutang"
        '
        'txtSisaFeeTotal
        '
        Me.txtSisaFeeTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeTotal.Location = New System.Drawing.Point(1024, 545)
        Me.txtSisaFeeTotal.Name = "txtSisaFeeTotal"
        Me.txtSisaFeeTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaFeeTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeTotal.Properties.ReadOnly = True
        Me.txtSisaFeeTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaFeeTotal.TabIndex = 104
        Me.txtSisaFeeTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeBerjalan
        '
        Me.txtSisaFeeBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeBerjalan.Location = New System.Drawing.Point(1024, 517)
        Me.txtSisaFeeBerjalan.Name = "txtSisaFeeBerjalan"
        Me.txtSisaFeeBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeBerjalan.Properties.ReadOnly = True
        Me.txtSisaFeeBerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaFeeBerjalan.TabIndex = 103
        Me.txtSisaFeeBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeSebelum
        '
        Me.txtSisaFeeSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeSebelum.Location = New System.Drawing.Point(1024, 491)
        Me.txtSisaFeeSebelum.Name = "txtSisaFeeSebelum"
        Me.txtSisaFeeSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeSebelum.Properties.ReadOnly = True
        Me.txtSisaFeeSebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaFeeSebelum.TabIndex = 102
        Me.txtSisaFeeSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeLalu
        '
        Me.txtSisaFeeLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeLalu.Location = New System.Drawing.Point(1024, 465)
        Me.txtSisaFeeLalu.Name = "txtSisaFeeLalu"
        Me.txtSisaFeeLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeLalu.Properties.ReadOnly = True
        Me.txtSisaFeeLalu.Size = New System.Drawing.Size(130, 22)
        Me.txtSisaFeeLalu.TabIndex = 101
        Me.txtSisaFeeLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl13.Location = New System.Drawing.Point(1024, 443)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(55, 17)
        Me.LabelControl13.TabIndex = 100
        Me.LabelControl13.Text = "Sisa Fee"
        '
        'txtPembayaranFeeTotal
        '
        Me.txtPembayaranFeeTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeTotal.Location = New System.Drawing.Point(888, 545)
        Me.txtPembayaranFeeTotal.Name = "txtPembayaranFeeTotal"
        Me.txtPembayaranFeeTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFeeTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeTotal.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeTotal.Properties.ReadOnly = True
        Me.txtPembayaranFeeTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtPembayaranFeeTotal.TabIndex = 99
        Me.txtPembayaranFeeTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeBerjalan
        '
        Me.txtPembayaranFeeBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeBerjalan.Location = New System.Drawing.Point(888, 517)
        Me.txtPembayaranFeeBerjalan.Name = "txtPembayaranFeeBerjalan"
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeBerjalan.Properties.ReadOnly = True
        Me.txtPembayaranFeeBerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtPembayaranFeeBerjalan.TabIndex = 98
        Me.txtPembayaranFeeBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeSebelum
        '
        Me.txtPembayaranFeeSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeSebelum.Location = New System.Drawing.Point(888, 491)
        Me.txtPembayaranFeeSebelum.Name = "txtPembayaranFeeSebelum"
        Me.txtPembayaranFeeSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeSebelum.Properties.ReadOnly = True
        Me.txtPembayaranFeeSebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtPembayaranFeeSebelum.TabIndex = 97
        Me.txtPembayaranFeeSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeLalu
        '
        Me.txtPembayaranFeeLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeLalu.Location = New System.Drawing.Point(888, 465)
        Me.txtPembayaranFeeLalu.Name = "txtPembayaranFeeLalu"
        Me.txtPembayaranFeeLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeLalu.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeLalu.Properties.ReadOnly = True
        Me.txtPembayaranFeeLalu.Size = New System.Drawing.Size(130, 22)
        Me.txtPembayaranFeeLalu.TabIndex = 96
        Me.txtPembayaranFeeLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl14.Location = New System.Drawing.Point(888, 443)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(114, 17)
        Me.LabelControl14.TabIndex = 95
        Me.LabelControl14.Text = "Pembayaran Fee"
        '
        'txtTotalGrandTotal
        '
        Me.txtTotalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalGrandTotal.Location = New System.Drawing.Point(577, 545)
        Me.txtTotalGrandTotal.Name = "txtTotalGrandTotal"
        Me.txtTotalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalGrandTotal.Properties.ReadOnly = True
        Me.txtTotalGrandTotal.Size = New System.Drawing.Size(130, 22)
        Me.txtTotalGrandTotal.TabIndex = 109
        Me.txtTotalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanBerjalan
        '
        Me.txtTotalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanBerjalan.Location = New System.Drawing.Point(577, 517)
        Me.txtTotalBulanBerjalan.Name = "txtTotalBulanBerjalan"
        Me.txtTotalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanBerjalan.Properties.ReadOnly = True
        Me.txtTotalBulanBerjalan.Size = New System.Drawing.Size(130, 22)
        Me.txtTotalBulanBerjalan.TabIndex = 108
        Me.txtTotalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanSebelum
        '
        Me.txtTotalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanSebelum.Location = New System.Drawing.Point(577, 491)
        Me.txtTotalBulanSebelum.Name = "txtTotalBulanSebelum"
        Me.txtTotalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanSebelum.Properties.ReadOnly = True
        Me.txtTotalBulanSebelum.Size = New System.Drawing.Size(130, 22)
        Me.txtTotalBulanSebelum.TabIndex = 107
        Me.txtTotalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanLalu
        '
        Me.txtTotalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanLalu.Location = New System.Drawing.Point(577, 465)
        Me.txtTotalBulanLalu.Name = "txtTotalBulanLalu"
        Me.txtTotalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanLalu.Properties.ReadOnly = True
        Me.txtTotalBulanLalu.Size = New System.Drawing.Size(130, 22)
        Me.txtTotalBulanLalu.TabIndex = 106
        Me.txtTotalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(577, 443)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(35, 17)
        Me.LabelControl15.TabIndex = 105
        Me.LabelControl15.Text = "Total"
        '
        'frmGenerateLaporanPiutang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1168, 585)
        Me.Controls.Add(Me.txtTotalGrandTotal)
        Me.Controls.Add(Me.txtTotalBulanBerjalan)
        Me.Controls.Add(Me.txtTotalBulanSebelum)
        Me.Controls.Add(Me.txtTotalBulanLalu)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtSisaFeeTotal)
        Me.Controls.Add(Me.txtSisaFeeBerjalan)
        Me.Controls.Add(Me.txtSisaFeeSebelum)
        Me.Controls.Add(Me.txtSisaFeeLalu)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtPembayaranFeeTotal)
        Me.Controls.Add(Me.txtPembayaranFeeBerjalan)
        Me.Controls.Add(Me.txtPembayaranFeeSebelum)
        Me.Controls.Add(Me.txtPembayaranFeeLalu)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtSisaPiutanGTotal)
        Me.Controls.Add(Me.txtSisaPiutangBerjalan)
        Me.Controls.Add(Me.txtSisaPiutangSebelum)
        Me.Controls.Add(Me.txtSisaPiutangLalu)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtCashTotal)
        Me.Controls.Add(Me.txtCashBerjalan)
        Me.Controls.Add(Me.txtCashSebelum)
        Me.Controls.Add(Me.txtCashLalu)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtBRITotal)
        Me.Controls.Add(Me.txtBRIBerjalan)
        Me.Controls.Add(Me.txtBRISebelum)
        Me.Controls.Add(Me.txtBriLalu)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtBCATotal)
        Me.Controls.Add(Me.txtBCABerjalan)
        Me.Controls.Add(Me.txtBCASebelum)
        Me.Controls.Add(Me.txtBCALalu)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmbTahun)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cmbBulan)
        Me.Controls.Add(Me.lblKeterangan)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblDownPayment)
        Me.Name = "frmGenerateLaporanPiutang"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Generate Laporan Piutang 3 Bulan Terakhir"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCALalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCASebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCABerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCATotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBRITotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBRIBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBRISebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBriLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutanGTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutangBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutangSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutangLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
