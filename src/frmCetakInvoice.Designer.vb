<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCetakInvoice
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
        Me.dtDateDepartFilterAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.CKAll = New DevExpress.XtraEditors.CheckEdit()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaPembayaran = New DevExpress.XtraEditors.TextEdit()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaran = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblTotalKewajiban = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalKewajiban = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbBank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrintBy = New DevExpress.XtraEditors.LabelControl()
        Me.lblKurangBayar = New DevExpress.XtraEditors.LabelControl()
        Me.txtPinReservasi = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrintDate = New DevExpress.XtraEditors.DateEdit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPinReservasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtDateDepartFilterAkhir
        '
        Me.dtDateDepartFilterAkhir.EditValue = Nothing
        Me.dtDateDepartFilterAkhir.Location = New System.Drawing.Point(202, 64)
        Me.dtDateDepartFilterAkhir.Name = "dtDateDepartFilterAkhir"
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilterAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilterAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilterAkhir.Size = New System.Drawing.Size(110, 22)
        Me.dtDateDepartFilterAkhir.TabIndex = 2
        '
        'CKAll
        '
        Me.CKAll.EditValue = True
        Me.CKAll.Location = New System.Drawing.Point(318, 64)
        Me.CKAll.Name = "CKAll"
        Me.CKAll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKAll.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CKAll.Properties.Appearance.Options.UseFont = True
        Me.CKAll.Properties.Appearance.Options.UseForeColor = True
        Me.CKAll.Properties.Caption = "All"
        Me.CKAll.Size = New System.Drawing.Size(55, 21)
        Me.CKAll.TabIndex = 3
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(62, 64)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(114, 22)
        Me.dtDateDepartFilter.TabIndex = 1
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(182, 68)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl20.TabIndex = 32
        Me.LabelControl20.Text = "to"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(16, 68)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 31
        Me.LabelControl19.Text = "Date"
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.Image = My.Resources.switch_on_icon
        Me.btnRefresh.Location = New System.Drawing.Point(557, 48)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(114, 38)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Text = "Refresh"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(13, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 37
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(51, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(388, 14)
        Me.LabelControl2.TabIndex = 36
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk mencetak Invoice"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblStatusKontrol.Location = New System.Drawing.Point(51, 12)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(288, 19)
        Me.lblStatusKontrol.TabIndex = 35
        Me.lblStatusKontrol.Text = "Form Cetak Invoice (Fee / Piutang)"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(16, 96)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 39
        Me.LabelControl5.Text = "Agent"
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(62, 92)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAgent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAgent.Size = New System.Drawing.Size(609, 22)
        Me.cmbAgent.TabIndex = 5
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl33.Enabled = False
        Me.LabelControl33.Location = New System.Drawing.Point(18, 455)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(116, 14)
        Me.LabelControl33.TabIndex = 40
        Me.LabelControl33.Text = "Jumlah Saldo (Rp.)"
        '
        'txtJumlahSaldo
        '
        Me.txtJumlahSaldo.EditValue = "175.000"
        Me.txtJumlahSaldo.Enabled = False
        Me.txtJumlahSaldo.Location = New System.Drawing.Point(161, 452)
        Me.txtJumlahSaldo.Name = "txtJumlahSaldo"
        Me.txtJumlahSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahSaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtJumlahSaldo.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahSaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahSaldo.Properties.ReadOnly = True
        Me.txtJumlahSaldo.Size = New System.Drawing.Size(123, 22)
        Me.txtJumlahSaldo.TabIndex = 41
        Me.txtJumlahSaldo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl3.Enabled = False
        Me.LabelControl3.Location = New System.Drawing.Point(18, 482)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 14)
        Me.LabelControl3.TabIndex = 42
        Me.LabelControl3.Text = "Jumlah Fee (Rp.)"
        '
        'txtJumlahFee
        '
        Me.txtJumlahFee.EditValue = "400.000"
        Me.txtJumlahFee.Enabled = False
        Me.txtJumlahFee.Location = New System.Drawing.Point(161, 479)
        Me.txtJumlahFee.Name = "txtJumlahFee"
        Me.txtJumlahFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtJumlahFee.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahFee.Properties.ReadOnly = True
        Me.txtJumlahFee.Size = New System.Drawing.Size(123, 22)
        Me.txtJumlahFee.TabIndex = 43
        Me.txtJumlahFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(320, 509)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl6.TabIndex = 46
        Me.LabelControl6.Text = "Jumlah Bayar (Rp.)"
        '
        'txtSisaPembayaran
        '
        Me.txtSisaPembayaran.EditValue = "250.000 (diambil dr Fee)"
        Me.txtSisaPembayaran.Location = New System.Drawing.Point(461, 505)
        Me.txtSisaPembayaran.Name = "txtSisaPembayaran"
        Me.txtSisaPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSisaPembayaran.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPembayaran.Size = New System.Drawing.Size(210, 22)
        Me.txtSisaPembayaran.TabIndex = 9
        Me.txtSisaPembayaran.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'GridData
        '
        Me.GridData.Location = New System.Drawing.Point(16, 120)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(655, 321)
        Me.GridData.TabIndex = 48
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(320, 479)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 14)
        Me.LabelControl4.TabIndex = 50
        Me.LabelControl4.Text = "Jenis Pembayaran"
        '
        'cmbJenisPembayaran
        '
        Me.cmbJenisPembayaran.EditValue = "Fee"
        Me.cmbJenisPembayaran.Location = New System.Drawing.Point(461, 475)
        Me.cmbJenisPembayaran.Name = "cmbJenisPembayaran"
        Me.cmbJenisPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaran.Properties.Items.AddRange(New Object() {"Cash", "Bank", "Saldo", "Fee"})
        Me.cmbJenisPembayaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaran.Size = New System.Drawing.Size(149, 22)
        Me.cmbJenisPembayaran.TabIndex = 7
        '
        'lblTotalKewajiban
        '
        Me.lblTotalKewajiban.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalKewajiban.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTotalKewajiban.Location = New System.Drawing.Point(319, 451)
        Me.lblTotalKewajiban.Name = "lblTotalKewajiban"
        Me.lblTotalKewajiban.Size = New System.Drawing.Size(133, 14)
        Me.lblTotalKewajiban.TabIndex = 51
        Me.lblTotalKewajiban.Text = "Total Kewajiban (Rp.)"
        '
        'txtTotalKewajiban
        '
        Me.txtTotalKewajiban.EditValue = "250.000"
        Me.txtTotalKewajiban.Location = New System.Drawing.Point(461, 447)
        Me.txtTotalKewajiban.Name = "txtTotalKewajiban"
        Me.txtTotalKewajiban.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTotalKewajiban.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseFont = True
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalKewajiban.Size = New System.Drawing.Size(210, 22)
        Me.txtTotalKewajiban.TabIndex = 6
        Me.txtTotalKewajiban.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.switch_on_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(570, 548)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(101, 38)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "Bayar"
        '
        'cmbBank
        '
        Me.cmbBank.EditValue = "BCA"
        Me.cmbBank.Location = New System.Drawing.Point(616, 474)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbBank.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Properties.Items.AddRange(New Object() {"BCA", "BRI"})
        Me.cmbBank.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBank.Size = New System.Drawing.Size(55, 22)
        Me.cmbBank.TabIndex = 8
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.switch_on_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(450, 548)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(114, 38)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Cetak Invoice"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(18, 555)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl1.TabIndex = 56
        Me.LabelControl1.Text = "Print Date "
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl8.Location = New System.Drawing.Point(18, 573)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl8.TabIndex = 57
        Me.LabelControl8.Text = "Print By"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl9.Location = New System.Drawing.Point(75, 555)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl9.TabIndex = 58
        Me.LabelControl9.Text = ":"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl10.Location = New System.Drawing.Point(75, 573)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl10.TabIndex = 59
        Me.LabelControl10.Text = ":"
        '
        'lblPrintBy
        '
        Me.lblPrintBy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintBy.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblPrintBy.Location = New System.Drawing.Point(85, 573)
        Me.lblPrintBy.Name = "lblPrintBy"
        Me.lblPrintBy.Size = New System.Drawing.Size(6, 13)
        Me.lblPrintBy.TabIndex = 61
        Me.lblPrintBy.Text = "X"
        '
        'lblKurangBayar
        '
        Me.lblKurangBayar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKurangBayar.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblKurangBayar.Location = New System.Drawing.Point(461, 529)
        Me.lblKurangBayar.Name = "lblKurangBayar"
        Me.lblKurangBayar.Size = New System.Drawing.Size(65, 13)
        Me.lblKurangBayar.TabIndex = 62
        Me.lblKurangBayar.Text = "Kurang Bayar"
        '
        'txtPinReservasi
        '
        Me.txtPinReservasi.EditValue = ""
        Me.txtPinReservasi.Location = New System.Drawing.Point(450, 63)
        Me.txtPinReservasi.Name = "txtPinReservasi"
        Me.txtPinReservasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPinReservasi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPinReservasi.Properties.Appearance.Options.UseFont = True
        Me.txtPinReservasi.Properties.Appearance.Options.UseForeColor = True
        Me.txtPinReservasi.Size = New System.Drawing.Size(101, 22)
        Me.txtPinReservasi.TabIndex = 3
        Me.txtPinReservasi.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(423, 68)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(21, 14)
        Me.LabelControl7.TabIndex = 64
        Me.LabelControl7.Text = "PIN"
        '
        'lblPrintDate
        '
        Me.lblPrintDate.EditValue = Nothing
        Me.lblPrintDate.Location = New System.Drawing.Point(85, 550)
        Me.lblPrintDate.Name = "lblPrintDate"
        Me.lblPrintDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblPrintDate.Properties.Appearance.Options.UseFont = True
        Me.lblPrintDate.Properties.Appearance.Options.UseForeColor = True
        Me.lblPrintDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lblPrintDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.lblPrintDate.Size = New System.Drawing.Size(123, 22)
        Me.lblPrintDate.TabIndex = 65
        '
        'frmCetakInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 593)
        Me.Controls.Add(Me.lblPrintDate)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtPinReservasi)
        Me.Controls.Add(Me.lblKurangBayar)
        Me.Controls.Add(Me.lblPrintBy)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.cmbBank)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblTotalKewajiban)
        Me.Controls.Add(Me.txtTotalKewajiban)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmbJenisPembayaran)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtSisaPembayaran)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtJumlahFee)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.txtJumlahSaldo)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cmbAgent)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Controls.Add(Me.dtDateDepartFilterAkhir)
        Me.Controls.Add(Me.CKAll)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.btnRefresh)
        Me.KeyPreview = True
        Me.Name = "frmCetakInvoice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SoldeZo Fast Ferry | Form Cetak Invoice"
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPinReservasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtDateDepartFilterAkhir As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CKAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahSaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaPembayaran As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaran As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblTotalKewajiban As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalKewajiban As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbBank As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrintBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblKurangBayar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPinReservasi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrintDate As DevExpress.XtraEditors.DateEdit
End Class
