Partial Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtTotalGrandTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBulanBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBulanSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBulanLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaFeeTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaFeeBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaFeeSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaFeeLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranFeeTotalCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeBerjalanCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeSebelumCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeLaluCash = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaPiutanGTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaPiutangBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaPiutangSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaPiutangLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCashTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtCashBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtCashSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtCashLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBRITotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtBRIBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtBRISebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtBriLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBCATotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtBCABerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtBCASebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtBCALalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTahun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBulan = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPiutangAwalGrandTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtPiutangAwalBulanBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtPiutangAwalBulanSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtPiutangAwalBulanLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFeeAwalGrandTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtFeeAwalBulanBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtFeeAwalBulanSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtFeeAwalBulanLalu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranFeeTotalBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeBerjalanBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeSebelumBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeLaluBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPembayaranFeeTotalBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeBerjalanBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeSebelumBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeLaluBRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalGrandTotalFee = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBulanBerjalanFee = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBulanSebelumFee = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalBulanLaluFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.txtTotalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeTotalCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeBerjalanCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeSebelumCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeLaluCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutanGTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutangBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutangSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutangLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCashLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBRITotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBRIBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBRISebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBriLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCATotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCABerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCASebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBCALalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeTotalBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeBerjalanBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeSebelumBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeLaluBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeTotalBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeBerjalanBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeSebelumBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeLaluBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalGrandTotalFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanBerjalanFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanSebelumFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanLaluFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTotalGrandTotal
        '
        Me.txtTotalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalGrandTotal.Location = New System.Drawing.Point(717, 140)
        Me.txtTotalGrandTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalGrandTotal.Name = "txtTotalGrandTotal"
        Me.txtTotalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalGrandTotal.Properties.ReadOnly = True
        Me.txtTotalGrandTotal.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalGrandTotal.TabIndex = 312
        Me.txtTotalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanBerjalan
        '
        Me.txtTotalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanBerjalan.Location = New System.Drawing.Point(717, 106)
        Me.txtTotalBulanBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBulanBerjalan.Name = "txtTotalBulanBerjalan"
        Me.txtTotalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanBerjalan.Properties.ReadOnly = True
        Me.txtTotalBulanBerjalan.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalBulanBerjalan.TabIndex = 311
        Me.txtTotalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanSebelum
        '
        Me.txtTotalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanSebelum.Location = New System.Drawing.Point(717, 74)
        Me.txtTotalBulanSebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBulanSebelum.Name = "txtTotalBulanSebelum"
        Me.txtTotalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanSebelum.Properties.ReadOnly = True
        Me.txtTotalBulanSebelum.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalBulanSebelum.TabIndex = 310
        Me.txtTotalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanLalu
        '
        Me.txtTotalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanLalu.Location = New System.Drawing.Point(717, 42)
        Me.txtTotalBulanLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBulanLalu.Name = "txtTotalBulanLalu"
        Me.txtTotalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanLalu.Properties.ReadOnly = True
        Me.txtTotalBulanLalu.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalBulanLalu.TabIndex = 309
        Me.txtTotalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(717, 15)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(43, 21)
        Me.LabelControl15.TabIndex = 308
        Me.LabelControl15.Text = "Total"
        '
        'txtSisaFeeTotal
        '
        Me.txtSisaFeeTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeTotal.Location = New System.Drawing.Point(847, 142)
        Me.txtSisaFeeTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaFeeTotal.Name = "txtSisaFeeTotal"
        Me.txtSisaFeeTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaFeeTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeTotal.Properties.ReadOnly = True
        Me.txtSisaFeeTotal.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaFeeTotal.TabIndex = 307
        Me.txtSisaFeeTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeBerjalan
        '
        Me.txtSisaFeeBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeBerjalan.Location = New System.Drawing.Point(847, 108)
        Me.txtSisaFeeBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaFeeBerjalan.Name = "txtSisaFeeBerjalan"
        Me.txtSisaFeeBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeBerjalan.Properties.ReadOnly = True
        Me.txtSisaFeeBerjalan.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaFeeBerjalan.TabIndex = 306
        Me.txtSisaFeeBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeSebelum
        '
        Me.txtSisaFeeSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeSebelum.Location = New System.Drawing.Point(847, 75)
        Me.txtSisaFeeSebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaFeeSebelum.Name = "txtSisaFeeSebelum"
        Me.txtSisaFeeSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeSebelum.Properties.ReadOnly = True
        Me.txtSisaFeeSebelum.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaFeeSebelum.TabIndex = 305
        Me.txtSisaFeeSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeLalu
        '
        Me.txtSisaFeeLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeLalu.Location = New System.Drawing.Point(847, 45)
        Me.txtSisaFeeLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaFeeLalu.Name = "txtSisaFeeLalu"
        Me.txtSisaFeeLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeLalu.Properties.ReadOnly = True
        Me.txtSisaFeeLalu.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaFeeLalu.TabIndex = 304
        Me.txtSisaFeeLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl13.Location = New System.Drawing.Point(847, 13)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(70, 21)
        Me.LabelControl13.TabIndex = 303
        Me.LabelControl13.Text = "Sisa Fee"
        '
        'txtPembayaranFeeTotalCash
        '
        Me.txtPembayaranFeeTotalCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeTotalCash.Location = New System.Drawing.Point(316, 142)
        Me.txtPembayaranFeeTotalCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeTotalCash.Name = "txtPembayaranFeeTotalCash"
        Me.txtPembayaranFeeTotalCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFeeTotalCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeTotalCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeTotalCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeTotalCash.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeTotalCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeTotalCash.Properties.ReadOnly = True
        Me.txtPembayaranFeeTotalCash.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeTotalCash.TabIndex = 302
        Me.txtPembayaranFeeTotalCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeBerjalanCash
        '
        Me.txtPembayaranFeeBerjalanCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeBerjalanCash.Location = New System.Drawing.Point(316, 108)
        Me.txtPembayaranFeeBerjalanCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeBerjalanCash.Name = "txtPembayaranFeeBerjalanCash"
        Me.txtPembayaranFeeBerjalanCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeBerjalanCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeBerjalanCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeBerjalanCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeBerjalanCash.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeBerjalanCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeBerjalanCash.Properties.ReadOnly = True
        Me.txtPembayaranFeeBerjalanCash.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeBerjalanCash.TabIndex = 301
        Me.txtPembayaranFeeBerjalanCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeSebelumCash
        '
        Me.txtPembayaranFeeSebelumCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeSebelumCash.Location = New System.Drawing.Point(316, 76)
        Me.txtPembayaranFeeSebelumCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeSebelumCash.Name = "txtPembayaranFeeSebelumCash"
        Me.txtPembayaranFeeSebelumCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeSebelumCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeSebelumCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeSebelumCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeSebelumCash.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeSebelumCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeSebelumCash.Properties.ReadOnly = True
        Me.txtPembayaranFeeSebelumCash.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeSebelumCash.TabIndex = 300
        Me.txtPembayaranFeeSebelumCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeLaluCash
        '
        Me.txtPembayaranFeeLaluCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeLaluCash.Location = New System.Drawing.Point(315, 45)
        Me.txtPembayaranFeeLaluCash.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeLaluCash.Name = "txtPembayaranFeeLaluCash"
        Me.txtPembayaranFeeLaluCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeLaluCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeLaluCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeLaluCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeLaluCash.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeLaluCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeLaluCash.Properties.ReadOnly = True
        Me.txtPembayaranFeeLaluCash.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeLaluCash.TabIndex = 299
        Me.txtPembayaranFeeLaluCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl14.Location = New System.Drawing.Point(316, 17)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl14.TabIndex = 298
        Me.LabelControl14.Text = "Fee Cash"
        '
        'txtSisaPiutanGTotal
        '
        Me.txtSisaPiutanGTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutanGTotal.Location = New System.Drawing.Point(854, 140)
        Me.txtSisaPiutanGTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaPiutanGTotal.Name = "txtSisaPiutanGTotal"
        Me.txtSisaPiutanGTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaPiutanGTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutanGTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutanGTotal.Properties.ReadOnly = True
        Me.txtSisaPiutanGTotal.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaPiutanGTotal.TabIndex = 297
        Me.txtSisaPiutanGTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangBerjalan
        '
        Me.txtSisaPiutangBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangBerjalan.Location = New System.Drawing.Point(854, 106)
        Me.txtSisaPiutangBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaPiutangBerjalan.Name = "txtSisaPiutangBerjalan"
        Me.txtSisaPiutangBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangBerjalan.Properties.ReadOnly = True
        Me.txtSisaPiutangBerjalan.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaPiutangBerjalan.TabIndex = 296
        Me.txtSisaPiutangBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangSebelum
        '
        Me.txtSisaPiutangSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangSebelum.Location = New System.Drawing.Point(854, 74)
        Me.txtSisaPiutangSebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaPiutangSebelum.Name = "txtSisaPiutangSebelum"
        Me.txtSisaPiutangSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangSebelum.Properties.ReadOnly = True
        Me.txtSisaPiutangSebelum.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaPiutangSebelum.TabIndex = 295
        Me.txtSisaPiutangSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangLalu
        '
        Me.txtSisaPiutangLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangLalu.Location = New System.Drawing.Point(854, 42)
        Me.txtSisaPiutangLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSisaPiutangLalu.Name = "txtSisaPiutangLalu"
        Me.txtSisaPiutangLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangLalu.Properties.ReadOnly = True
        Me.txtSisaPiutangLalu.Size = New System.Drawing.Size(128, 26)
        Me.txtSisaPiutangLalu.TabIndex = 294
        Me.txtSisaPiutangLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(854, 15)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(106, 21)
        Me.LabelControl3.TabIndex = 293
        Me.LabelControl3.Text = "Sisa Piutang"
        '
        'txtCashTotal
        '
        Me.txtCashTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashTotal.Location = New System.Drawing.Point(317, 138)
        Me.txtCashTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCashTotal.Name = "txtCashTotal"
        Me.txtCashTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCashTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashTotal.Properties.Appearance.Options.UseFont = True
        Me.txtCashTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashTotal.Properties.ReadOnly = True
        Me.txtCashTotal.Size = New System.Drawing.Size(122, 26)
        Me.txtCashTotal.TabIndex = 292
        Me.txtCashTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashBerjalan
        '
        Me.txtCashBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashBerjalan.Location = New System.Drawing.Point(317, 103)
        Me.txtCashBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCashBerjalan.Name = "txtCashBerjalan"
        Me.txtCashBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtCashBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashBerjalan.Properties.ReadOnly = True
        Me.txtCashBerjalan.Size = New System.Drawing.Size(122, 26)
        Me.txtCashBerjalan.TabIndex = 291
        Me.txtCashBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashSebelum
        '
        Me.txtCashSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashSebelum.Location = New System.Drawing.Point(317, 71)
        Me.txtCashSebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCashSebelum.Name = "txtCashSebelum"
        Me.txtCashSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtCashSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashSebelum.Properties.ReadOnly = True
        Me.txtCashSebelum.Size = New System.Drawing.Size(122, 26)
        Me.txtCashSebelum.TabIndex = 290
        Me.txtCashSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashLalu
        '
        Me.txtCashLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashLalu.Location = New System.Drawing.Point(317, 39)
        Me.txtCashLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCashLalu.Name = "txtCashLalu"
        Me.txtCashLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashLalu.Properties.Appearance.Options.UseFont = True
        Me.txtCashLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashLalu.Properties.ReadOnly = True
        Me.txtCashLalu.Size = New System.Drawing.Size(122, 26)
        Me.txtCashLalu.TabIndex = 289
        Me.txtCashLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(317, 12)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(41, 21)
        Me.LabelControl11.TabIndex = 288
        Me.LabelControl11.Text = "Cash"
        '
        'txtBRITotal
        '
        Me.txtBRITotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRITotal.Location = New System.Drawing.Point(579, 137)
        Me.txtBRITotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBRITotal.Name = "txtBRITotal"
        Me.txtBRITotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBRITotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRITotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRITotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRITotal.Properties.Appearance.Options.UseFont = True
        Me.txtBRITotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRITotal.Properties.ReadOnly = True
        Me.txtBRITotal.Size = New System.Drawing.Size(122, 26)
        Me.txtBRITotal.TabIndex = 287
        Me.txtBRITotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRIBerjalan
        '
        Me.txtBRIBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRIBerjalan.Location = New System.Drawing.Point(579, 102)
        Me.txtBRIBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBRIBerjalan.Name = "txtBRIBerjalan"
        Me.txtBRIBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBRIBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRIBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRIBerjalan.Properties.ReadOnly = True
        Me.txtBRIBerjalan.Size = New System.Drawing.Size(122, 26)
        Me.txtBRIBerjalan.TabIndex = 286
        Me.txtBRIBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRISebelum
        '
        Me.txtBRISebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRISebelum.Location = New System.Drawing.Point(579, 70)
        Me.txtBRISebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBRISebelum.Name = "txtBRISebelum"
        Me.txtBRISebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBRISebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRISebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRISebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRISebelum.Properties.Appearance.Options.UseFont = True
        Me.txtBRISebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRISebelum.Properties.ReadOnly = True
        Me.txtBRISebelum.Size = New System.Drawing.Size(122, 26)
        Me.txtBRISebelum.TabIndex = 285
        Me.txtBRISebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBriLalu
        '
        Me.txtBriLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBriLalu.Location = New System.Drawing.Point(579, 38)
        Me.txtBriLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBriLalu.Name = "txtBriLalu"
        Me.txtBriLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBriLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBriLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBriLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtBriLalu.Properties.Appearance.Options.UseFont = True
        Me.txtBriLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtBriLalu.Properties.ReadOnly = True
        Me.txtBriLalu.Size = New System.Drawing.Size(122, 26)
        Me.txtBriLalu.TabIndex = 284
        Me.txtBriLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(579, 11)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(32, 21)
        Me.LabelControl9.TabIndex = 283
        Me.LabelControl9.Text = "BRI"
        '
        'txtBCATotal
        '
        Me.txtBCATotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCATotal.Location = New System.Drawing.Point(446, 137)
        Me.txtBCATotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBCATotal.Name = "txtBCATotal"
        Me.txtBCATotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBCATotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCATotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCATotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCATotal.Properties.Appearance.Options.UseFont = True
        Me.txtBCATotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCATotal.Properties.ReadOnly = True
        Me.txtBCATotal.Size = New System.Drawing.Size(117, 26)
        Me.txtBCATotal.TabIndex = 282
        Me.txtBCATotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCABerjalan
        '
        Me.txtBCABerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCABerjalan.Location = New System.Drawing.Point(446, 102)
        Me.txtBCABerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBCABerjalan.Name = "txtBCABerjalan"
        Me.txtBCABerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCABerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCABerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCABerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCABerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtBCABerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCABerjalan.Properties.ReadOnly = True
        Me.txtBCABerjalan.Size = New System.Drawing.Size(117, 26)
        Me.txtBCABerjalan.TabIndex = 281
        Me.txtBCABerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCASebelum
        '
        Me.txtBCASebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCASebelum.Location = New System.Drawing.Point(446, 70)
        Me.txtBCASebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBCASebelum.Name = "txtBCASebelum"
        Me.txtBCASebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCASebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCASebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCASebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCASebelum.Properties.Appearance.Options.UseFont = True
        Me.txtBCASebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCASebelum.Properties.ReadOnly = True
        Me.txtBCASebelum.Size = New System.Drawing.Size(117, 26)
        Me.txtBCASebelum.TabIndex = 280
        Me.txtBCASebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCALalu
        '
        Me.txtBCALalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCALalu.Location = New System.Drawing.Point(446, 38)
        Me.txtBCALalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBCALalu.Name = "txtBCALalu"
        Me.txtBCALalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCALalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCALalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCALalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCALalu.Properties.Appearance.Options.UseFont = True
        Me.txtBCALalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCALalu.Properties.ReadOnly = True
        Me.txtBCALalu.Size = New System.Drawing.Size(117, 26)
        Me.txtBCALalu.TabIndex = 279
        Me.txtBCALalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(446, 11)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(35, 21)
        Me.LabelControl10.TabIndex = 278
        Me.LabelControl10.Text = "BCA"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(22, 46)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(151, 18)
        Me.LabelControl8.TabIndex = 277
        Me.LabelControl8.Text = "3 Bulan Sebelumnya"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(22, 140)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl4.TabIndex = 276
        Me.LabelControl4.Text = "Grand Total"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(21, 78)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(137, 18)
        Me.LabelControl5.TabIndex = 275
        Me.LabelControl5.Text = "Bulan Sebelumnya"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl16.Location = New System.Drawing.Point(21, 110)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl16.TabIndex = 274
        Me.LabelControl16.Text = "Bulan Berjalan"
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
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(14, 140)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1363, 411)
        Me.GridData.TabIndex = 257
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 17)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 256
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 39)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(611, 14)
        Me.LabelControl2.TabIndex = 255
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk melihat laporan piutang dari D'" & _
    "Camel dalam sebuah periode"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 16)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(185, 21)
        Me.LabelControl1.TabIndex = 254
        Me.LabelControl1.Text = "Rekapan Sisa Piutang"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.excel
        Me.SimpleButton1.Location = New System.Drawing.Point(1277, 47)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton1.TabIndex = 321
        Me.SimpleButton1.Text = "Excel"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(273, 111)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(83, 17)
        Me.LabelControl6.TabIndex = 320
        Me.LabelControl6.Text = "Peiode Tahun"
        '
        'cmbTahun
        '
        Me.cmbTahun.Location = New System.Drawing.Point(351, 107)
        Me.cmbTahun.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTahun.Name = "cmbTahun"
        Me.cmbTahun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTahun.Properties.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbTahun.Size = New System.Drawing.Size(117, 22)
        Me.cmbTahun.TabIndex = 319
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(273, 85)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl7.TabIndex = 318
        Me.LabelControl7.Text = "Peiode Bulan"
        '
        'cmbBulan
        '
        Me.cmbBulan.Location = New System.Drawing.Point(351, 81)
        Me.cmbBulan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBulan.Name = "cmbBulan"
        Me.cmbBulan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBulan.Properties.Items.AddRange(New Object() {"Januari", "Pebruari", "Maret", "April", "Mei", "Juni", "Juli", "Agustus", "September", "Oktober", "Nopember", "Desember"})
        Me.cmbBulan.Size = New System.Drawing.Size(117, 22)
        Me.cmbBulan.TabIndex = 317
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(490, 84)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(139, 18)
        Me.LabelControl12.TabIndex = 316
        Me.LabelControl12.Text = "Loading Proses....."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(490, 103)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(887, 28)
        Me.ProgressBar1.TabIndex = 315
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.News_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(14, 84)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(145, 48)
        Me.SimpleButton6.TabIndex = 314
        Me.SimpleButton6.Text = "Hitung Piutang"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(166, 84)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(100, 48)
        Me.SimpleButton3.TabIndex = 313
        Me.SimpleButton3.Text = "Refresh"
        '
        'txtPiutangAwalGrandTotal
        '
        Me.txtPiutangAwalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalGrandTotal.Location = New System.Drawing.Point(177, 138)
        Me.txtPiutangAwalGrandTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPiutangAwalGrandTotal.Name = "txtPiutangAwalGrandTotal"
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalGrandTotal.Properties.ReadOnly = True
        Me.txtPiutangAwalGrandTotal.Size = New System.Drawing.Size(133, 26)
        Me.txtPiutangAwalGrandTotal.TabIndex = 326
        Me.txtPiutangAwalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPiutangAwalBulanBerjalan
        '
        Me.txtPiutangAwalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalBulanBerjalan.Location = New System.Drawing.Point(177, 103)
        Me.txtPiutangAwalBulanBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPiutangAwalBulanBerjalan.Name = "txtPiutangAwalBulanBerjalan"
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalBulanBerjalan.Properties.ReadOnly = True
        Me.txtPiutangAwalBulanBerjalan.Size = New System.Drawing.Size(133, 26)
        Me.txtPiutangAwalBulanBerjalan.TabIndex = 325
        Me.txtPiutangAwalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPiutangAwalBulanSebelum
        '
        Me.txtPiutangAwalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalBulanSebelum.Location = New System.Drawing.Point(177, 71)
        Me.txtPiutangAwalBulanSebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPiutangAwalBulanSebelum.Name = "txtPiutangAwalBulanSebelum"
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalBulanSebelum.Properties.ReadOnly = True
        Me.txtPiutangAwalBulanSebelum.Size = New System.Drawing.Size(133, 26)
        Me.txtPiutangAwalBulanSebelum.TabIndex = 324
        Me.txtPiutangAwalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPiutangAwalBulanLalu
        '
        Me.txtPiutangAwalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalBulanLalu.Location = New System.Drawing.Point(177, 41)
        Me.txtPiutangAwalBulanLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPiutangAwalBulanLalu.Name = "txtPiutangAwalBulanLalu"
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalBulanLalu.Properties.ReadOnly = True
        Me.txtPiutangAwalBulanLalu.Size = New System.Drawing.Size(133, 26)
        Me.txtPiutangAwalBulanLalu.TabIndex = 323
        Me.txtPiutangAwalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Location = New System.Drawing.Point(177, 12)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(113, 21)
        Me.LabelControl17.TabIndex = 322
        Me.LabelControl17.Text = "Piutang Awal"
        '
        'txtFeeAwalGrandTotal
        '
        Me.txtFeeAwalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalGrandTotal.Location = New System.Drawing.Point(176, 140)
        Me.txtFeeAwalGrandTotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeAwalGrandTotal.Name = "txtFeeAwalGrandTotal"
        Me.txtFeeAwalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalGrandTotal.Properties.ReadOnly = True
        Me.txtFeeAwalGrandTotal.Size = New System.Drawing.Size(133, 26)
        Me.txtFeeAwalGrandTotal.TabIndex = 331
        Me.txtFeeAwalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtFeeAwalBulanBerjalan
        '
        Me.txtFeeAwalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalBulanBerjalan.Location = New System.Drawing.Point(176, 105)
        Me.txtFeeAwalBulanBerjalan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeAwalBulanBerjalan.Name = "txtFeeAwalBulanBerjalan"
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalBulanBerjalan.Properties.ReadOnly = True
        Me.txtFeeAwalBulanBerjalan.Size = New System.Drawing.Size(133, 26)
        Me.txtFeeAwalBulanBerjalan.TabIndex = 330
        Me.txtFeeAwalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtFeeAwalBulanSebelum
        '
        Me.txtFeeAwalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalBulanSebelum.Location = New System.Drawing.Point(176, 73)
        Me.txtFeeAwalBulanSebelum.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeAwalBulanSebelum.Name = "txtFeeAwalBulanSebelum"
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalBulanSebelum.Properties.ReadOnly = True
        Me.txtFeeAwalBulanSebelum.Size = New System.Drawing.Size(133, 26)
        Me.txtFeeAwalBulanSebelum.TabIndex = 329
        Me.txtFeeAwalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtFeeAwalBulanLalu
        '
        Me.txtFeeAwalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalBulanLalu.Location = New System.Drawing.Point(176, 41)
        Me.txtFeeAwalBulanLalu.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtFeeAwalBulanLalu.Name = "txtFeeAwalBulanLalu"
        Me.txtFeeAwalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalBulanLalu.Properties.ReadOnly = True
        Me.txtFeeAwalBulanLalu.Size = New System.Drawing.Size(133, 26)
        Me.txtFeeAwalBulanLalu.TabIndex = 328
        Me.txtFeeAwalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl18.Location = New System.Drawing.Point(176, 14)
        Me.LabelControl18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(77, 21)
        Me.LabelControl18.TabIndex = 327
        Me.LabelControl18.Text = "Fee Awal"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit2.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit2.Location = New System.Drawing.Point(562, 80)
        Me.PictureEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit2.Size = New System.Drawing.Size(14, 15)
        Me.PictureEdit2.TabIndex = 332
        '
        'PictureEdit3
        '
        Me.PictureEdit3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureEdit3.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit3.Location = New System.Drawing.Point(702, 80)
        Me.PictureEdit3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit3.Size = New System.Drawing.Size(14, 15)
        Me.PictureEdit3.TabIndex = 333
        '
        'LabelControl19
        '
        Me.LabelControl19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl19.Location = New System.Drawing.Point(14, 49)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(151, 18)
        Me.LabelControl19.TabIndex = 337
        Me.LabelControl19.Text = "3 Bulan Sebelumnya"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl20.Location = New System.Drawing.Point(14, 143)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl20.TabIndex = 336
        Me.LabelControl20.Text = "Grand Total"
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl21.Location = New System.Drawing.Point(13, 81)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(137, 18)
        Me.LabelControl21.TabIndex = 335
        Me.LabelControl21.Text = "Bulan Sebelumnya"
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl22.Location = New System.Drawing.Point(13, 113)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl22.TabIndex = 334
        Me.LabelControl22.Text = "Bulan Berjalan"
        '
        'txtPembayaranFeeTotalBCA
        '
        Me.txtPembayaranFeeTotalBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeTotalBCA.Location = New System.Drawing.Point(439, 142)
        Me.txtPembayaranFeeTotalBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeTotalBCA.Name = "txtPembayaranFeeTotalBCA"
        Me.txtPembayaranFeeTotalBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFeeTotalBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeTotalBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeTotalBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeTotalBCA.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeTotalBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeTotalBCA.Properties.ReadOnly = True
        Me.txtPembayaranFeeTotalBCA.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeTotalBCA.TabIndex = 342
        Me.txtPembayaranFeeTotalBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeBerjalanBCA
        '
        Me.txtPembayaranFeeBerjalanBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeBerjalanBCA.Location = New System.Drawing.Point(439, 108)
        Me.txtPembayaranFeeBerjalanBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeBerjalanBCA.Name = "txtPembayaranFeeBerjalanBCA"
        Me.txtPembayaranFeeBerjalanBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeBerjalanBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeBerjalanBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeBerjalanBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeBerjalanBCA.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeBerjalanBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeBerjalanBCA.Properties.ReadOnly = True
        Me.txtPembayaranFeeBerjalanBCA.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeBerjalanBCA.TabIndex = 341
        Me.txtPembayaranFeeBerjalanBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeSebelumBCA
        '
        Me.txtPembayaranFeeSebelumBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeSebelumBCA.Location = New System.Drawing.Point(439, 76)
        Me.txtPembayaranFeeSebelumBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeSebelumBCA.Name = "txtPembayaranFeeSebelumBCA"
        Me.txtPembayaranFeeSebelumBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeSebelumBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeSebelumBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeSebelumBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeSebelumBCA.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeSebelumBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeSebelumBCA.Properties.ReadOnly = True
        Me.txtPembayaranFeeSebelumBCA.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeSebelumBCA.TabIndex = 340
        Me.txtPembayaranFeeSebelumBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeLaluBCA
        '
        Me.txtPembayaranFeeLaluBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeLaluBCA.Location = New System.Drawing.Point(438, 45)
        Me.txtPembayaranFeeLaluBCA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeLaluBCA.Name = "txtPembayaranFeeLaluBCA"
        Me.txtPembayaranFeeLaluBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeLaluBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeLaluBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeLaluBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeLaluBCA.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeLaluBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeLaluBCA.Properties.ReadOnly = True
        Me.txtPembayaranFeeLaluBCA.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeLaluBCA.TabIndex = 339
        Me.txtPembayaranFeeLaluBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl23.Location = New System.Drawing.Point(439, 17)
        Me.LabelControl23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl23.TabIndex = 338
        Me.LabelControl23.Text = "Fee BCA"
        '
        'txtPembayaranFeeTotalBRI
        '
        Me.txtPembayaranFeeTotalBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeTotalBRI.Location = New System.Drawing.Point(577, 142)
        Me.txtPembayaranFeeTotalBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeTotalBRI.Name = "txtPembayaranFeeTotalBRI"
        Me.txtPembayaranFeeTotalBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFeeTotalBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeTotalBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeTotalBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeTotalBRI.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeTotalBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeTotalBRI.Properties.ReadOnly = True
        Me.txtPembayaranFeeTotalBRI.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeTotalBRI.TabIndex = 347
        Me.txtPembayaranFeeTotalBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeBerjalanBRI
        '
        Me.txtPembayaranFeeBerjalanBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeBerjalanBRI.Location = New System.Drawing.Point(577, 108)
        Me.txtPembayaranFeeBerjalanBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeBerjalanBRI.Name = "txtPembayaranFeeBerjalanBRI"
        Me.txtPembayaranFeeBerjalanBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeBerjalanBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeBerjalanBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeBerjalanBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeBerjalanBRI.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeBerjalanBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeBerjalanBRI.Properties.ReadOnly = True
        Me.txtPembayaranFeeBerjalanBRI.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeBerjalanBRI.TabIndex = 346
        Me.txtPembayaranFeeBerjalanBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeSebelumBRI
        '
        Me.txtPembayaranFeeSebelumBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeSebelumBRI.Location = New System.Drawing.Point(577, 76)
        Me.txtPembayaranFeeSebelumBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeSebelumBRI.Name = "txtPembayaranFeeSebelumBRI"
        Me.txtPembayaranFeeSebelumBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeSebelumBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeSebelumBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeSebelumBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeSebelumBRI.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeSebelumBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeSebelumBRI.Properties.ReadOnly = True
        Me.txtPembayaranFeeSebelumBRI.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeSebelumBRI.TabIndex = 345
        Me.txtPembayaranFeeSebelumBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeLaluBRI
        '
        Me.txtPembayaranFeeLaluBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeLaluBRI.Location = New System.Drawing.Point(576, 45)
        Me.txtPembayaranFeeLaluBRI.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPembayaranFeeLaluBRI.Name = "txtPembayaranFeeLaluBRI"
        Me.txtPembayaranFeeLaluBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeLaluBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeLaluBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeLaluBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeLaluBRI.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeLaluBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeLaluBRI.Properties.ReadOnly = True
        Me.txtPembayaranFeeLaluBRI.Size = New System.Drawing.Size(117, 26)
        Me.txtPembayaranFeeLaluBRI.TabIndex = 344
        Me.txtPembayaranFeeLaluBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl24.Location = New System.Drawing.Point(577, 17)
        Me.LabelControl24.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl24.TabIndex = 343
        Me.LabelControl24.Text = "Fee BRI"
        '
        'txtTotalGrandTotalFee
        '
        Me.txtTotalGrandTotalFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalGrandTotalFee.Location = New System.Drawing.Point(710, 142)
        Me.txtTotalGrandTotalFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalGrandTotalFee.Name = "txtTotalGrandTotalFee"
        Me.txtTotalGrandTotalFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalGrandTotalFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGrandTotalFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalGrandTotalFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalGrandTotalFee.Properties.Appearance.Options.UseFont = True
        Me.txtTotalGrandTotalFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalGrandTotalFee.Properties.ReadOnly = True
        Me.txtTotalGrandTotalFee.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalGrandTotalFee.TabIndex = 352
        Me.txtTotalGrandTotalFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanBerjalanFee
        '
        Me.txtTotalBulanBerjalanFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanBerjalanFee.Location = New System.Drawing.Point(710, 108)
        Me.txtTotalBulanBerjalanFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBulanBerjalanFee.Name = "txtTotalBulanBerjalanFee"
        Me.txtTotalBulanBerjalanFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanBerjalanFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanBerjalanFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanBerjalanFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanBerjalanFee.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanBerjalanFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanBerjalanFee.Properties.ReadOnly = True
        Me.txtTotalBulanBerjalanFee.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalBulanBerjalanFee.TabIndex = 351
        Me.txtTotalBulanBerjalanFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanSebelumFee
        '
        Me.txtTotalBulanSebelumFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanSebelumFee.Location = New System.Drawing.Point(710, 76)
        Me.txtTotalBulanSebelumFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBulanSebelumFee.Name = "txtTotalBulanSebelumFee"
        Me.txtTotalBulanSebelumFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanSebelumFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanSebelumFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanSebelumFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanSebelumFee.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanSebelumFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanSebelumFee.Properties.ReadOnly = True
        Me.txtTotalBulanSebelumFee.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalBulanSebelumFee.TabIndex = 350
        Me.txtTotalBulanSebelumFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanLaluFee
        '
        Me.txtTotalBulanLaluFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanLaluFee.Location = New System.Drawing.Point(710, 44)
        Me.txtTotalBulanLaluFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalBulanLaluFee.Name = "txtTotalBulanLaluFee"
        Me.txtTotalBulanLaluFee.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanLaluFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanLaluFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanLaluFee.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanLaluFee.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanLaluFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanLaluFee.Properties.ReadOnly = True
        Me.txtTotalBulanLaluFee.Size = New System.Drawing.Size(128, 26)
        Me.txtTotalBulanLaluFee.TabIndex = 349
        Me.txtTotalBulanLaluFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl25.Location = New System.Drawing.Point(710, 17)
        Me.LabelControl25.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(43, 21)
        Me.LabelControl25.TabIndex = 348
        Me.LabelControl25.Text = "Total"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(14, 558)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1370, 204)
        Me.XtraTabControl1.TabIndex = 353
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.txtPiutangAwalBulanLalu)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.txtBCALalu)
        Me.XtraTabPage1.Controls.Add(Me.txtBCASebelum)
        Me.XtraTabPage1.Controls.Add(Me.txtBCABerjalan)
        Me.XtraTabPage1.Controls.Add(Me.txtBCATotal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.txtBriLalu)
        Me.XtraTabPage1.Controls.Add(Me.txtBRISebelum)
        Me.XtraTabPage1.Controls.Add(Me.txtBRIBerjalan)
        Me.XtraTabPage1.Controls.Add(Me.txtBRITotal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.txtCashLalu)
        Me.XtraTabPage1.Controls.Add(Me.txtCashSebelum)
        Me.XtraTabPage1.Controls.Add(Me.txtCashBerjalan)
        Me.XtraTabPage1.Controls.Add(Me.txtCashTotal)
        Me.XtraTabPage1.Controls.Add(Me.PictureEdit3)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.PictureEdit2)
        Me.XtraTabPage1.Controls.Add(Me.txtSisaPiutangLalu)
        Me.XtraTabPage1.Controls.Add(Me.txtSisaPiutangSebelum)
        Me.XtraTabPage1.Controls.Add(Me.txtSisaPiutangBerjalan)
        Me.XtraTabPage1.Controls.Add(Me.txtSisaPiutanGTotal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage1.Controls.Add(Me.txtTotalBulanLalu)
        Me.XtraTabPage1.Controls.Add(Me.txtPiutangAwalGrandTotal)
        Me.XtraTabPage1.Controls.Add(Me.txtTotalBulanSebelum)
        Me.XtraTabPage1.Controls.Add(Me.txtPiutangAwalBulanBerjalan)
        Me.XtraTabPage1.Controls.Add(Me.txtTotalBulanBerjalan)
        Me.XtraTabPage1.Controls.Add(Me.txtPiutangAwalBulanSebelum)
        Me.XtraTabPage1.Controls.Add(Me.txtTotalGrandTotal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1364, 173)
        Me.XtraTabPage1.Text = "Detail Piutang"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.txtSisaFeeBerjalan)
        Me.XtraTabPage2.Controls.Add(Me.txtTotalGrandTotalFee)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage2.Controls.Add(Me.txtTotalBulanBerjalanFee)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeLaluCash)
        Me.XtraTabPage2.Controls.Add(Me.txtTotalBulanSebelumFee)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeSebelumCash)
        Me.XtraTabPage2.Controls.Add(Me.txtTotalBulanLaluFee)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeBerjalanCash)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeTotalCash)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeTotalBRI)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeBerjalanBRI)
        Me.XtraTabPage2.Controls.Add(Me.txtSisaFeeLalu)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeSebelumBRI)
        Me.XtraTabPage2.Controls.Add(Me.txtSisaFeeSebelum)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeLaluBRI)
        Me.XtraTabPage2.Controls.Add(Me.txtSisaFeeTotal)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeTotalBCA)
        Me.XtraTabPage2.Controls.Add(Me.txtFeeAwalBulanLalu)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeBerjalanBCA)
        Me.XtraTabPage2.Controls.Add(Me.txtFeeAwalBulanSebelum)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeSebelumBCA)
        Me.XtraTabPage2.Controls.Add(Me.txtFeeAwalBulanBerjalan)
        Me.XtraTabPage2.Controls.Add(Me.txtPembayaranFeeLaluBCA)
        Me.XtraTabPage2.Controls.Add(Me.txtFeeAwalGrandTotal)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1364, 173)
        Me.XtraTabPage2.Text = "Detail Fee"
        '
        'frmLaporanPiutang2021
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1396, 774)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cmbTahun)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cmbBulan)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmLaporanPiutang2021"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rekapan Sisa Piutang"
        CType(Me.txtTotalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeTotalCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeBerjalanCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeSebelumCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeLaluCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutanGTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutangBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutangSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutangLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCashLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBRITotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBRIBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBRISebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBriLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCATotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCABerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCASebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBCALalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeTotalBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeBerjalanBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeSebelumBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeLaluBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeTotalBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeBerjalanBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeSebelumBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeLaluBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalGrandTotalFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanBerjalanFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanSebelumFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanLaluFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
