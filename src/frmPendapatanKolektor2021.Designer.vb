Partial Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmbFilterAgent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.dtTanggalBayarAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.ckAllTanggalBayar = New DevExpress.XtraEditors.CheckEdit()
        Me.dtTanggalBayarAwal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggalBrangkatAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.dtTanggalBrangkatAwal = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.ckAllTanggalBerangkat = New DevExpress.XtraEditors.CheckEdit()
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
        Me.txtPembayaranFeeTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeBerjalan = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeSebelum = New DevExpress.XtraEditors.TextEdit()
        Me.txtPembayaranFeeLalu = New DevExpress.XtraEditors.TextEdit()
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
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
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
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTahun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBulan = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnHitungPiutangFeeAwal = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBayarAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBayarAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllTanggalBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBayarAwal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBayarAwal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBrangkatAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBrangkatAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBrangkatAwal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBrangkatAwal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAllTanggalBerangkat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFeeLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPembayaranFeeLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.txtPiutangAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPiutangAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFeeAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbFilterAgent
        '
        Me.cmbFilterAgent.EditValue = "-"
        Me.cmbFilterAgent.Location = New System.Drawing.Point(295, 82)
        Me.cmbFilterAgent.Name = "cmbFilterAgent"
        Me.cmbFilterAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.cmbFilterAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbFilterAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbFilterAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbFilterAgent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbFilterAgent.Properties.Items.AddRange(New Object() {"-"})
        Me.cmbFilterAgent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbFilterAgent.Size = New System.Drawing.Size(249, 20)
        Me.cmbFilterAgent.TabIndex = 193
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.LabelControl12.Location = New System.Drawing.Point(214, 84)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(72, 14)
        Me.LabelControl12.TabIndex = 191
        Me.LabelControl12.Text = "Filter Agent"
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
        Me.GridData.Location = New System.Drawing.Point(12, 108)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1173, 311)
        Me.GridData.TabIndex = 177
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'dtTanggalBayarAkhir
        '
        Me.dtTanggalBayarAkhir.EditValue = Nothing
        Me.dtTanggalBayarAkhir.Location = New System.Drawing.Point(235, 219)
        Me.dtTanggalBayarAkhir.Name = "dtTanggalBayarAkhir"
        Me.dtTanggalBayarAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalBayarAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalBayarAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalBayarAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalBayarAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalBayarAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalBayarAkhir.Size = New System.Drawing.Size(108, 22)
        Me.dtTanggalBayarAkhir.TabIndex = 183
        Me.dtTanggalBayarAkhir.Visible = False
        '
        'ckAllTanggalBayar
        '
        Me.ckAllTanggalBayar.EditValue = True
        Me.ckAllTanggalBayar.Location = New System.Drawing.Point(349, 219)
        Me.ckAllTanggalBayar.Name = "ckAllTanggalBayar"
        Me.ckAllTanggalBayar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAllTanggalBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.ckAllTanggalBayar.Properties.Appearance.Options.UseFont = True
        Me.ckAllTanggalBayar.Properties.Appearance.Options.UseForeColor = True
        Me.ckAllTanggalBayar.Properties.Caption = "All"
        Me.ckAllTanggalBayar.Size = New System.Drawing.Size(49, 21)
        Me.ckAllTanggalBayar.TabIndex = 178
        '
        'dtTanggalBayarAwal
        '
        Me.dtTanggalBayarAwal.EditValue = Nothing
        Me.dtTanggalBayarAwal.Location = New System.Drawing.Point(105, 219)
        Me.dtTanggalBayarAwal.Name = "dtTanggalBayarAwal"
        Me.dtTanggalBayarAwal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalBayarAwal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalBayarAwal.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalBayarAwal.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalBayarAwal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalBayarAwal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalBayarAwal.Size = New System.Drawing.Size(104, 22)
        Me.dtTanggalBayarAwal.TabIndex = 182
        Me.dtTanggalBayarAwal.Visible = False
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(215, 223)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl20.TabIndex = 181
        Me.LabelControl20.Text = "to"
        Me.LabelControl20.Visible = False
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(36, 223)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl19.TabIndex = 180
        Me.LabelControl19.Text = "Tgl. Bayar"
        Me.LabelControl19.Visible = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(614, 55)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(91, 46)
        Me.SimpleButton3.TabIndex = 179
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
        Me.PictureEdit1.TabIndex = 176
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(50, 32)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(452, 11)
        Me.LabelControl2.TabIndex = 175
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk melihat pendapatan dari D'Came" & _
            "l dalam sebuah periode"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(50, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(180, 17)
        Me.LabelControl1.TabIndex = 174
        Me.LabelControl1.Text = "Pendapatan Piutang / Fee"
        '
        'dtTanggalBrangkatAkhir
        '
        Me.dtTanggalBrangkatAkhir.EditValue = Nothing
        Me.dtTanggalBrangkatAkhir.Location = New System.Drawing.Point(430, 56)
        Me.dtTanggalBrangkatAkhir.Name = "dtTanggalBrangkatAkhir"
        Me.dtTanggalBrangkatAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalBrangkatAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalBrangkatAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalBrangkatAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalBrangkatAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalBrangkatAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalBrangkatAkhir.Size = New System.Drawing.Size(114, 22)
        Me.dtTanggalBrangkatAkhir.TabIndex = 213
        '
        'dtTanggalBrangkatAwal
        '
        Me.dtTanggalBrangkatAwal.EditValue = Nothing
        Me.dtTanggalBrangkatAwal.Location = New System.Drawing.Point(295, 56)
        Me.dtTanggalBrangkatAwal.Name = "dtTanggalBrangkatAwal"
        Me.dtTanggalBrangkatAwal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalBrangkatAwal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalBrangkatAwal.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalBrangkatAwal.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalBrangkatAwal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalBrangkatAwal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalBrangkatAwal.Size = New System.Drawing.Size(106, 22)
        Me.dtTanggalBrangkatAwal.TabIndex = 212
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(407, 60)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl6.TabIndex = 211
        Me.LabelControl6.Text = "to"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(215, 60)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl7.TabIndex = 210
        Me.LabelControl7.Text = "Tgl. Brgkt"
        '
        'ckAllTanggalBerangkat
        '
        Me.ckAllTanggalBerangkat.EditValue = True
        Me.ckAllTanggalBerangkat.Location = New System.Drawing.Point(550, 56)
        Me.ckAllTanggalBerangkat.Name = "ckAllTanggalBerangkat"
        Me.ckAllTanggalBerangkat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAllTanggalBerangkat.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.ckAllTanggalBerangkat.Properties.Appearance.Options.UseFont = True
        Me.ckAllTanggalBerangkat.Properties.Appearance.Options.UseForeColor = True
        Me.ckAllTanggalBerangkat.Properties.Caption = "All"
        Me.ckAllTanggalBerangkat.Size = New System.Drawing.Size(49, 21)
        Me.ckAllTanggalBerangkat.TabIndex = 214
        '
        'txtTotalGrandTotal
        '
        Me.txtTotalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalGrandTotal.Location = New System.Drawing.Point(605, 525)
        Me.txtTotalGrandTotal.Name = "txtTotalGrandTotal"
        Me.txtTotalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalGrandTotal.Properties.ReadOnly = True
        Me.txtTotalGrandTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalGrandTotal.TabIndex = 253
        Me.txtTotalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanBerjalan
        '
        Me.txtTotalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanBerjalan.Location = New System.Drawing.Point(605, 497)
        Me.txtTotalBulanBerjalan.Name = "txtTotalBulanBerjalan"
        Me.txtTotalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanBerjalan.Properties.ReadOnly = True
        Me.txtTotalBulanBerjalan.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalBulanBerjalan.TabIndex = 252
        Me.txtTotalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanSebelum
        '
        Me.txtTotalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanSebelum.Location = New System.Drawing.Point(605, 471)
        Me.txtTotalBulanSebelum.Name = "txtTotalBulanSebelum"
        Me.txtTotalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanSebelum.Properties.ReadOnly = True
        Me.txtTotalBulanSebelum.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalBulanSebelum.TabIndex = 251
        Me.txtTotalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtTotalBulanLalu
        '
        Me.txtTotalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTotalBulanLalu.Location = New System.Drawing.Point(605, 445)
        Me.txtTotalBulanLalu.Name = "txtTotalBulanLalu"
        Me.txtTotalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBulanLalu.Properties.ReadOnly = True
        Me.txtTotalBulanLalu.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalBulanLalu.TabIndex = 250
        Me.txtTotalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(605, 423)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(35, 17)
        Me.LabelControl15.TabIndex = 249
        Me.LabelControl15.Text = "Total"
        '
        'txtSisaFeeTotal
        '
        Me.txtSisaFeeTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeTotal.Location = New System.Drawing.Point(1078, 526)
        Me.txtSisaFeeTotal.Name = "txtSisaFeeTotal"
        Me.txtSisaFeeTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaFeeTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeTotal.Properties.ReadOnly = True
        Me.txtSisaFeeTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtSisaFeeTotal.TabIndex = 248
        Me.txtSisaFeeTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeBerjalan
        '
        Me.txtSisaFeeBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeBerjalan.Location = New System.Drawing.Point(1078, 498)
        Me.txtSisaFeeBerjalan.Name = "txtSisaFeeBerjalan"
        Me.txtSisaFeeBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeBerjalan.Properties.ReadOnly = True
        Me.txtSisaFeeBerjalan.Size = New System.Drawing.Size(100, 22)
        Me.txtSisaFeeBerjalan.TabIndex = 247
        Me.txtSisaFeeBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeSebelum
        '
        Me.txtSisaFeeSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeSebelum.Location = New System.Drawing.Point(1078, 472)
        Me.txtSisaFeeSebelum.Name = "txtSisaFeeSebelum"
        Me.txtSisaFeeSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeSebelum.Properties.ReadOnly = True
        Me.txtSisaFeeSebelum.Size = New System.Drawing.Size(100, 22)
        Me.txtSisaFeeSebelum.TabIndex = 246
        Me.txtSisaFeeSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaFeeLalu
        '
        Me.txtSisaFeeLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaFeeLalu.Location = New System.Drawing.Point(1078, 446)
        Me.txtSisaFeeLalu.Name = "txtSisaFeeLalu"
        Me.txtSisaFeeLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaFeeLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFeeLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFeeLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFeeLalu.Properties.ReadOnly = True
        Me.txtSisaFeeLalu.Size = New System.Drawing.Size(100, 22)
        Me.txtSisaFeeLalu.TabIndex = 245
        Me.txtSisaFeeLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl13.Location = New System.Drawing.Point(1078, 424)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(55, 17)
        Me.LabelControl13.TabIndex = 244
        Me.LabelControl13.Text = "Sisa Fee"
        '
        'txtPembayaranFeeTotal
        '
        Me.txtPembayaranFeeTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeTotal.Location = New System.Drawing.Point(972, 527)
        Me.txtPembayaranFeeTotal.Name = "txtPembayaranFeeTotal"
        Me.txtPembayaranFeeTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPembayaranFeeTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeTotal.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeTotal.Properties.ReadOnly = True
        Me.txtPembayaranFeeTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtPembayaranFeeTotal.TabIndex = 243
        Me.txtPembayaranFeeTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeBerjalan
        '
        Me.txtPembayaranFeeBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeBerjalan.Location = New System.Drawing.Point(972, 499)
        Me.txtPembayaranFeeBerjalan.Name = "txtPembayaranFeeBerjalan"
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeBerjalan.Properties.ReadOnly = True
        Me.txtPembayaranFeeBerjalan.Size = New System.Drawing.Size(100, 22)
        Me.txtPembayaranFeeBerjalan.TabIndex = 242
        Me.txtPembayaranFeeBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeSebelum
        '
        Me.txtPembayaranFeeSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeSebelum.Location = New System.Drawing.Point(972, 473)
        Me.txtPembayaranFeeSebelum.Name = "txtPembayaranFeeSebelum"
        Me.txtPembayaranFeeSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeSebelum.Properties.ReadOnly = True
        Me.txtPembayaranFeeSebelum.Size = New System.Drawing.Size(100, 22)
        Me.txtPembayaranFeeSebelum.TabIndex = 241
        Me.txtPembayaranFeeSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPembayaranFeeLalu
        '
        Me.txtPembayaranFeeLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPembayaranFeeLalu.Location = New System.Drawing.Point(972, 447)
        Me.txtPembayaranFeeLalu.Name = "txtPembayaranFeeLalu"
        Me.txtPembayaranFeeLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPembayaranFeeLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPembayaranFeeLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPembayaranFeeLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtPembayaranFeeLalu.Properties.Appearance.Options.UseFont = True
        Me.txtPembayaranFeeLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtPembayaranFeeLalu.Properties.ReadOnly = True
        Me.txtPembayaranFeeLalu.Size = New System.Drawing.Size(100, 22)
        Me.txtPembayaranFeeLalu.TabIndex = 240
        Me.txtPembayaranFeeLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl14.Location = New System.Drawing.Point(972, 425)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl14.TabIndex = 239
        Me.LabelControl14.Text = "Pembayaran Fee"
        '
        'txtSisaPiutanGTotal
        '
        Me.txtSisaPiutanGTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutanGTotal.Location = New System.Drawing.Point(713, 525)
        Me.txtSisaPiutanGTotal.Name = "txtSisaPiutanGTotal"
        Me.txtSisaPiutanGTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSisaPiutanGTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutanGTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutanGTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutanGTotal.Properties.ReadOnly = True
        Me.txtSisaPiutanGTotal.Size = New System.Drawing.Size(110, 22)
        Me.txtSisaPiutanGTotal.TabIndex = 238
        Me.txtSisaPiutanGTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangBerjalan
        '
        Me.txtSisaPiutangBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangBerjalan.Location = New System.Drawing.Point(713, 497)
        Me.txtSisaPiutangBerjalan.Name = "txtSisaPiutangBerjalan"
        Me.txtSisaPiutangBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangBerjalan.Properties.ReadOnly = True
        Me.txtSisaPiutangBerjalan.Size = New System.Drawing.Size(110, 22)
        Me.txtSisaPiutangBerjalan.TabIndex = 237
        Me.txtSisaPiutangBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangSebelum
        '
        Me.txtSisaPiutangSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangSebelum.Location = New System.Drawing.Point(713, 471)
        Me.txtSisaPiutangSebelum.Name = "txtSisaPiutangSebelum"
        Me.txtSisaPiutangSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangSebelum.Properties.ReadOnly = True
        Me.txtSisaPiutangSebelum.Size = New System.Drawing.Size(110, 22)
        Me.txtSisaPiutangSebelum.TabIndex = 236
        Me.txtSisaPiutangSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaPiutangLalu
        '
        Me.txtSisaPiutangLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaPiutangLalu.Location = New System.Drawing.Point(713, 445)
        Me.txtSisaPiutangLalu.Name = "txtSisaPiutangLalu"
        Me.txtSisaPiutangLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaPiutangLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutangLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutangLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutangLalu.Properties.ReadOnly = True
        Me.txtSisaPiutangLalu.Size = New System.Drawing.Size(110, 22)
        Me.txtSisaPiutangLalu.TabIndex = 235
        Me.txtSisaPiutangLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(713, 423)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(84, 17)
        Me.LabelControl3.TabIndex = 234
        Me.LabelControl3.Text = "Sisa Piutang"
        '
        'txtCashTotal
        '
        Me.txtCashTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashTotal.Location = New System.Drawing.Point(276, 526)
        Me.txtCashTotal.Name = "txtCashTotal"
        Me.txtCashTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCashTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashTotal.Properties.Appearance.Options.UseFont = True
        Me.txtCashTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashTotal.Properties.ReadOnly = True
        Me.txtCashTotal.Size = New System.Drawing.Size(100, 22)
        Me.txtCashTotal.TabIndex = 233
        Me.txtCashTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashBerjalan
        '
        Me.txtCashBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashBerjalan.Location = New System.Drawing.Point(276, 498)
        Me.txtCashBerjalan.Name = "txtCashBerjalan"
        Me.txtCashBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtCashBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashBerjalan.Properties.ReadOnly = True
        Me.txtCashBerjalan.Size = New System.Drawing.Size(100, 22)
        Me.txtCashBerjalan.TabIndex = 232
        Me.txtCashBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashSebelum
        '
        Me.txtCashSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashSebelum.Location = New System.Drawing.Point(276, 472)
        Me.txtCashSebelum.Name = "txtCashSebelum"
        Me.txtCashSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtCashSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashSebelum.Properties.ReadOnly = True
        Me.txtCashSebelum.Size = New System.Drawing.Size(100, 22)
        Me.txtCashSebelum.TabIndex = 231
        Me.txtCashSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtCashLalu
        '
        Me.txtCashLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCashLalu.Location = New System.Drawing.Point(276, 446)
        Me.txtCashLalu.Name = "txtCashLalu"
        Me.txtCashLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCashLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtCashLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtCashLalu.Properties.Appearance.Options.UseFont = True
        Me.txtCashLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtCashLalu.Properties.ReadOnly = True
        Me.txtCashLalu.Size = New System.Drawing.Size(100, 22)
        Me.txtCashLalu.TabIndex = 230
        Me.txtCashLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(276, 424)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(34, 17)
        Me.LabelControl11.TabIndex = 229
        Me.LabelControl11.Text = "Cash"
        '
        'txtBRITotal
        '
        Me.txtBRITotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRITotal.Location = New System.Drawing.Point(490, 526)
        Me.txtBRITotal.Name = "txtBRITotal"
        Me.txtBRITotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBRITotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRITotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRITotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRITotal.Properties.Appearance.Options.UseFont = True
        Me.txtBRITotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRITotal.Properties.ReadOnly = True
        Me.txtBRITotal.Size = New System.Drawing.Size(109, 22)
        Me.txtBRITotal.TabIndex = 228
        Me.txtBRITotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRIBerjalan
        '
        Me.txtBRIBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRIBerjalan.Location = New System.Drawing.Point(490, 498)
        Me.txtBRIBerjalan.Name = "txtBRIBerjalan"
        Me.txtBRIBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBRIBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRIBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtBRIBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRIBerjalan.Properties.ReadOnly = True
        Me.txtBRIBerjalan.Size = New System.Drawing.Size(109, 22)
        Me.txtBRIBerjalan.TabIndex = 227
        Me.txtBRIBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBRISebelum
        '
        Me.txtBRISebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBRISebelum.Location = New System.Drawing.Point(490, 472)
        Me.txtBRISebelum.Name = "txtBRISebelum"
        Me.txtBRISebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBRISebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBRISebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBRISebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtBRISebelum.Properties.Appearance.Options.UseFont = True
        Me.txtBRISebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtBRISebelum.Properties.ReadOnly = True
        Me.txtBRISebelum.Size = New System.Drawing.Size(109, 22)
        Me.txtBRISebelum.TabIndex = 226
        Me.txtBRISebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBriLalu
        '
        Me.txtBriLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBriLalu.Location = New System.Drawing.Point(490, 446)
        Me.txtBriLalu.Name = "txtBriLalu"
        Me.txtBriLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBriLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBriLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBriLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtBriLalu.Properties.Appearance.Options.UseFont = True
        Me.txtBriLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtBriLalu.Properties.ReadOnly = True
        Me.txtBriLalu.Size = New System.Drawing.Size(109, 22)
        Me.txtBriLalu.TabIndex = 225
        Me.txtBriLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(490, 424)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(27, 17)
        Me.LabelControl9.TabIndex = 224
        Me.LabelControl9.Text = "BRI"
        '
        'txtBCATotal
        '
        Me.txtBCATotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCATotal.Location = New System.Drawing.Point(382, 526)
        Me.txtBCATotal.Name = "txtBCATotal"
        Me.txtBCATotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBCATotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCATotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCATotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCATotal.Properties.Appearance.Options.UseFont = True
        Me.txtBCATotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCATotal.Properties.ReadOnly = True
        Me.txtBCATotal.Size = New System.Drawing.Size(100, 22)
        Me.txtBCATotal.TabIndex = 223
        Me.txtBCATotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCABerjalan
        '
        Me.txtBCABerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCABerjalan.Location = New System.Drawing.Point(382, 498)
        Me.txtBCABerjalan.Name = "txtBCABerjalan"
        Me.txtBCABerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCABerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCABerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCABerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCABerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtBCABerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCABerjalan.Properties.ReadOnly = True
        Me.txtBCABerjalan.Size = New System.Drawing.Size(100, 22)
        Me.txtBCABerjalan.TabIndex = 222
        Me.txtBCABerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCASebelum
        '
        Me.txtBCASebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCASebelum.Location = New System.Drawing.Point(382, 472)
        Me.txtBCASebelum.Name = "txtBCASebelum"
        Me.txtBCASebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCASebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCASebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCASebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCASebelum.Properties.Appearance.Options.UseFont = True
        Me.txtBCASebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCASebelum.Properties.ReadOnly = True
        Me.txtBCASebelum.Size = New System.Drawing.Size(100, 22)
        Me.txtBCASebelum.TabIndex = 221
        Me.txtBCASebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtBCALalu
        '
        Me.txtBCALalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBCALalu.Location = New System.Drawing.Point(382, 446)
        Me.txtBCALalu.Name = "txtBCALalu"
        Me.txtBCALalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBCALalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBCALalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtBCALalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtBCALalu.Properties.Appearance.Options.UseFont = True
        Me.txtBCALalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtBCALalu.Properties.ReadOnly = True
        Me.txtBCALalu.Size = New System.Drawing.Size(100, 22)
        Me.txtBCALalu.TabIndex = 220
        Me.txtBCALalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(382, 424)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(30, 17)
        Me.LabelControl10.TabIndex = 219
        Me.LabelControl10.Text = "BCA"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(17, 450)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(129, 16)
        Me.LabelControl8.TabIndex = 218
        Me.LabelControl8.Text = "3 Bulan Sebelumnya"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(16, 530)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(74, 16)
        Me.LabelControl4.TabIndex = 217
        Me.LabelControl4.Text = "Grand Total"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(16, 476)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(117, 16)
        Me.LabelControl5.TabIndex = 216
        Me.LabelControl5.Text = "Bulan Sebelumnya"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelControl16.Location = New System.Drawing.Point(16, 502)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(92, 16)
        Me.LabelControl16.TabIndex = 215
        Me.LabelControl16.Text = "Bulan Berjalan"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.switch_off_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(950, 73)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(235, 28)
        Me.SimpleButton2.TabIndex = 254
        Me.SimpleButton2.Text = "Transfer ke Pendapatan Piutang"
        '
        'txtPiutangAwalGrandTotal
        '
        Me.txtPiutangAwalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalGrandTotal.Location = New System.Drawing.Point(155, 526)
        Me.txtPiutangAwalGrandTotal.Name = "txtPiutangAwalGrandTotal"
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalGrandTotal.Properties.ReadOnly = True
        Me.txtPiutangAwalGrandTotal.Size = New System.Drawing.Size(114, 22)
        Me.txtPiutangAwalGrandTotal.TabIndex = 259
        Me.txtPiutangAwalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPiutangAwalBulanBerjalan
        '
        Me.txtPiutangAwalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalBulanBerjalan.Location = New System.Drawing.Point(155, 498)
        Me.txtPiutangAwalBulanBerjalan.Name = "txtPiutangAwalBulanBerjalan"
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalBulanBerjalan.Properties.ReadOnly = True
        Me.txtPiutangAwalBulanBerjalan.Size = New System.Drawing.Size(114, 22)
        Me.txtPiutangAwalBulanBerjalan.TabIndex = 258
        Me.txtPiutangAwalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPiutangAwalBulanSebelum
        '
        Me.txtPiutangAwalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalBulanSebelum.Location = New System.Drawing.Point(155, 472)
        Me.txtPiutangAwalBulanSebelum.Name = "txtPiutangAwalBulanSebelum"
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalBulanSebelum.Properties.ReadOnly = True
        Me.txtPiutangAwalBulanSebelum.Size = New System.Drawing.Size(114, 22)
        Me.txtPiutangAwalBulanSebelum.TabIndex = 257
        Me.txtPiutangAwalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtPiutangAwalBulanLalu
        '
        Me.txtPiutangAwalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtPiutangAwalBulanLalu.Location = New System.Drawing.Point(155, 446)
        Me.txtPiutangAwalBulanLalu.Name = "txtPiutangAwalBulanLalu"
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtPiutangAwalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtPiutangAwalBulanLalu.Properties.ReadOnly = True
        Me.txtPiutangAwalBulanLalu.Size = New System.Drawing.Size(114, 22)
        Me.txtPiutangAwalBulanLalu.TabIndex = 256
        Me.txtPiutangAwalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Location = New System.Drawing.Point(155, 424)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(90, 17)
        Me.LabelControl17.TabIndex = 255
        Me.LabelControl17.Text = "Piutang Awal"
        '
        'txtFeeAwalGrandTotal
        '
        Me.txtFeeAwalGrandTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalGrandTotal.Location = New System.Drawing.Point(852, 527)
        Me.txtFeeAwalGrandTotal.Name = "txtFeeAwalGrandTotal"
        Me.txtFeeAwalGrandTotal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalGrandTotal.Properties.ReadOnly = True
        Me.txtFeeAwalGrandTotal.Size = New System.Drawing.Size(114, 22)
        Me.txtFeeAwalGrandTotal.TabIndex = 264
        Me.txtFeeAwalGrandTotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtFeeAwalBulanBerjalan
        '
        Me.txtFeeAwalBulanBerjalan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalBulanBerjalan.Location = New System.Drawing.Point(852, 499)
        Me.txtFeeAwalBulanBerjalan.Name = "txtFeeAwalBulanBerjalan"
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalBulanBerjalan.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalBulanBerjalan.Properties.ReadOnly = True
        Me.txtFeeAwalBulanBerjalan.Size = New System.Drawing.Size(114, 22)
        Me.txtFeeAwalBulanBerjalan.TabIndex = 263
        Me.txtFeeAwalBulanBerjalan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtFeeAwalBulanSebelum
        '
        Me.txtFeeAwalBulanSebelum.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalBulanSebelum.Location = New System.Drawing.Point(852, 473)
        Me.txtFeeAwalBulanSebelum.Name = "txtFeeAwalBulanSebelum"
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalBulanSebelum.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalBulanSebelum.Properties.ReadOnly = True
        Me.txtFeeAwalBulanSebelum.Size = New System.Drawing.Size(114, 22)
        Me.txtFeeAwalBulanSebelum.TabIndex = 262
        Me.txtFeeAwalBulanSebelum.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtFeeAwalBulanLalu
        '
        Me.txtFeeAwalBulanLalu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtFeeAwalBulanLalu.Location = New System.Drawing.Point(852, 447)
        Me.txtFeeAwalBulanLalu.Name = "txtFeeAwalBulanLalu"
        Me.txtFeeAwalBulanLalu.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFeeAwalBulanLalu.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Options.UseBackColor = True
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Options.UseFont = True
        Me.txtFeeAwalBulanLalu.Properties.Appearance.Options.UseForeColor = True
        Me.txtFeeAwalBulanLalu.Properties.ReadOnly = True
        Me.txtFeeAwalBulanLalu.Size = New System.Drawing.Size(114, 22)
        Me.txtFeeAwalBulanLalu.TabIndex = 261
        Me.txtFeeAwalBulanLalu.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl18.Location = New System.Drawing.Point(852, 425)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(61, 17)
        Me.LabelControl18.TabIndex = 260
        Me.LabelControl18.Text = "Fee Awal"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton5.Location = New System.Drawing.Point(826, 12)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(120, 28)
        Me.SimpleButton5.TabIndex = 268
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
        Me.SimpleButton4.Location = New System.Drawing.Point(1059, 12)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(126, 28)
        Me.SimpleButton4.TabIndex = 267
        Me.SimpleButton4.Text = "Bayar Account"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.calendar_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(713, 70)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(64, 28)
        Me.SimpleButton1.TabIndex = 266
        Me.SimpleButton1.Text = "Pengeluaran Fee"
        Me.SimpleButton1.Visible = False
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.excel
        Me.SimpleButton6.Location = New System.Drawing.Point(616, 12)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(101, 28)
        Me.SimpleButton6.TabIndex = 265
        Me.SimpleButton6.Text = "Excel"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl21.Location = New System.Drawing.Point(14, 85)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl21.TabIndex = 324
        Me.LabelControl21.Text = "Sampai Tahun"
        '
        'cmbTahun
        '
        Me.cmbTahun.Location = New System.Drawing.Point(88, 82)
        Me.cmbTahun.Name = "cmbTahun"
        Me.cmbTahun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTahun.Properties.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbTahun.Size = New System.Drawing.Size(121, 20)
        Me.cmbTahun.TabIndex = 323
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl22.Location = New System.Drawing.Point(14, 59)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl22.TabIndex = 322
        Me.LabelControl22.Text = "Sampai Bulan"
        '
        'cmbBulan
        '
        Me.cmbBulan.Location = New System.Drawing.Point(88, 56)
        Me.cmbBulan.Name = "cmbBulan"
        Me.cmbBulan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBulan.Properties.Items.AddRange(New Object() {"Januari", "Pebruari", "Maret", "April", "Mei", "Juni", "Juli", "Agustus", "September", "Oktober", "Nopember", "Desember"})
        Me.cmbBulan.Size = New System.Drawing.Size(121, 20)
        Me.cmbBulan.TabIndex = 321
        '
        'btnHitungPiutangFeeAwal
        '
        Me.btnHitungPiutangFeeAwal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHitungPiutangFeeAwal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHitungPiutangFeeAwal.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnHitungPiutangFeeAwal.Appearance.Options.UseFont = True
        Me.btnHitungPiutangFeeAwal.Appearance.Options.UseForeColor = True
        Me.btnHitungPiutangFeeAwal.Image = My.Resources.Resources.History_icon
        Me.btnHitungPiutangFeeAwal.Location = New System.Drawing.Point(917, 73)
        Me.btnHitungPiutangFeeAwal.Name = "btnHitungPiutangFeeAwal"
        Me.btnHitungPiutangFeeAwal.Size = New System.Drawing.Size(32, 28)
        Me.btnHitungPiutangFeeAwal.TabIndex = 325
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton10.Appearance.Options.UseFont = True
        Me.SimpleButton10.Appearance.Options.UseForeColor = True
        Me.SimpleButton10.Image = My.Resources.Resources.Documents_icon
        Me.SimpleButton10.Location = New System.Drawing.Point(952, 12)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(101, 28)
        Me.SimpleButton10.TabIndex = 326
        Me.SimpleButton10.Text = "Re-Print"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.Image = My.Resources.Resources.Actions_dialog_ok_apply_icon
        Me.SimpleButton9.Location = New System.Drawing.Point(723, 12)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(100, 28)
        Me.SimpleButton9.TabIndex = 327
        Me.SimpleButton9.Text = "Balance"
        '
        'frmPendapatanKolektor2021
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1197, 560)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.SimpleButton10)
        Me.Controls.Add(Me.btnHitungPiutangFeeAwal)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.cmbTahun)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.cmbBulan)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.txtFeeAwalGrandTotal)
        Me.Controls.Add(Me.txtFeeAwalBulanBerjalan)
        Me.Controls.Add(Me.txtFeeAwalBulanSebelum)
        Me.Controls.Add(Me.txtFeeAwalBulanLalu)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.txtPiutangAwalGrandTotal)
        Me.Controls.Add(Me.txtPiutangAwalBulanBerjalan)
        Me.Controls.Add(Me.txtPiutangAwalBulanSebelum)
        Me.Controls.Add(Me.txtPiutangAwalBulanLalu)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.SimpleButton2)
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
        Me.Controls.Add(Me.LabelControl3)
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
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.cmbFilterAgent)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.ckAllTanggalBerangkat)
        Me.Controls.Add(Me.dtTanggalBrangkatAkhir)
        Me.Controls.Add(Me.dtTanggalBrangkatAwal)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.dtTanggalBayarAkhir)
        Me.Controls.Add(Me.ckAllTanggalBayar)
        Me.Controls.Add(Me.dtTanggalBayarAwal)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Name = "frmPendapatanKolektor2021"
        Me.Text = "Pendapatan Piutang / Fee"
        CType(Me.cmbFilterAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBayarAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBayarAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllTanggalBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBayarAwal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBayarAwal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBrangkatAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBrangkatAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBrangkatAwal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBrangkatAwal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAllTanggalBerangkat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFeeLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPembayaranFeeLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.txtPiutangAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPiutangAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalBulanBerjalan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalBulanSebelum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFeeAwalBulanLalu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
