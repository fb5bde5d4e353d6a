<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransaksiPengeluaranAccounting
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
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKategoriPengeluaran = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggalTransaksi = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountingLogin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUserBelanja = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPayment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeTransaksiHidden = New DevExpress.XtraEditors.TextEdit()
        Me.btnSimpanTransaksi = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClear = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubtotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHargaSatuan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtQTY = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItemPengeluaran = New DevExpress.XtraEditors.TextEdit()
        Me.txtKeterangan = New DevExpress.XtraEditors.MemoEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnTarikDataFee = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTahun = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBulan = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKategoriPengeluaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalTransaksi.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalTransaksi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountingLogin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUserBelanja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.cmbPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeTransaksiHidden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubtotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaSatuan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQTY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemPengeluaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeterangan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources._62909_pen_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(32, 32)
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
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(77, 54)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(473, 18)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Form ini digunakan oleh acconting untuk menginputkan data Pengeluaran"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(77, 31)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(426, 21)
        Me.LabelControl1.TabIndex = 17
        Me.LabelControl1.Text = "Transaksi Pengeluaran / Peneriamaan Accounting"
        '
        'txtKategoriPengeluaran
        '
        Me.txtKategoriPengeluaran.EditValue = ""
        Me.txtKategoriPengeluaran.Location = New System.Drawing.Point(211, 136)
        Me.txtKategoriPengeluaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKategoriPengeluaran.Name = "txtKategoriPengeluaran"
        Me.txtKategoriPengeluaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKategoriPengeluaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKategoriPengeluaran.Properties.Appearance.Options.UseFont = True
        Me.txtKategoriPengeluaran.Properties.Appearance.Options.UseForeColor = True
        Me.txtKategoriPengeluaran.Properties.ReadOnly = True
        Me.txtKategoriPengeluaran.Size = New System.Drawing.Size(252, 28)
        Me.txtKategoriPengeluaran.TabIndex = 1
        Me.txtKategoriPengeluaran.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(32, 141)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(141, 18)
        Me.LabelControl6.TabIndex = 21
        Me.LabelControl6.Text = "Kategori Transaksi"
        '
        'dtTanggalTransaksi
        '
        Me.dtTanggalTransaksi.EditValue = Nothing
        Me.dtTanggalTransaksi.Location = New System.Drawing.Point(211, 102)
        Me.dtTanggalTransaksi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtTanggalTransaksi.Name = "dtTanggalTransaksi"
        Me.dtTanggalTransaksi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalTransaksi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalTransaksi.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalTransaksi.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalTransaksi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalTransaksi.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalTransaksi.Size = New System.Drawing.Size(252, 26)
        Me.dtTanggalTransaksi.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(32, 106)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(136, 18)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "Tanggal Transaksi"
        '
        'txtAccountingLogin
        '
        Me.txtAccountingLogin.EditValue = ""
        Me.txtAccountingLogin.Location = New System.Drawing.Point(679, 100)
        Me.txtAccountingLogin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAccountingLogin.Name = "txtAccountingLogin"
        Me.txtAccountingLogin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountingLogin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAccountingLogin.Properties.Appearance.Options.UseFont = True
        Me.txtAccountingLogin.Properties.Appearance.Options.UseForeColor = True
        Me.txtAccountingLogin.Properties.ReadOnly = True
        Me.txtAccountingLogin.Size = New System.Drawing.Size(252, 28)
        Me.txtAccountingLogin.TabIndex = 2
        Me.txtAccountingLogin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(518, 105)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(127, 18)
        Me.LabelControl4.TabIndex = 25
        Me.LabelControl4.Text = "Accounting Login"
        '
        'txtUserBelanja
        '
        Me.txtUserBelanja.EditValue = ""
        Me.txtUserBelanja.Location = New System.Drawing.Point(679, 136)
        Me.txtUserBelanja.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUserBelanja.Name = "txtUserBelanja"
        Me.txtUserBelanja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtUserBelanja.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtUserBelanja.Properties.Appearance.Options.UseFont = True
        Me.txtUserBelanja.Properties.Appearance.Options.UseForeColor = True
        Me.txtUserBelanja.Properties.ReadOnly = True
        Me.txtUserBelanja.Size = New System.Drawing.Size(252, 28)
        Me.txtUserBelanja.TabIndex = 3
        Me.txtUserBelanja.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(518, 141)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl5.TabIndex = 27
        Me.LabelControl5.Text = "User Belanja"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(17, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1080, 640)
        Me.XtraTabControl1.TabIndex = 28
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.lblStatus)
        Me.XtraTabPage1.Controls.Add(Me.cmbPayment)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl48)
        Me.XtraTabPage1.Controls.Add(Me.txtKodeTransaksiHidden)
        Me.XtraTabPage1.Controls.Add(Me.btnSimpanTransaksi)
        Me.XtraTabPage1.Controls.Add(Me.btnClear)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.txtSubtotal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.txtHargaSatuan)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.txtQTY)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.txtItemPengeluaran)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtUserBelanja)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl2)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.PictureEdit1)
        Me.XtraTabPage1.Controls.Add(Me.txtAccountingLogin)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtKategoriPengeluaran)
        Me.XtraTabPage1.Controls.Add(Me.dtTanggalTransaksi)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.txtKeterangan)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1074, 609)
        Me.XtraTabPage1.Text = "Transaksi Pengeluaran"
        '
        'lblStatus
        '
        Me.lblStatus.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(211, 172)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 20)
        Me.lblStatus.TabIndex = 48
        '
        'cmbPayment
        '
        Me.cmbPayment.EditValue = "Cash"
        Me.cmbPayment.Location = New System.Drawing.Point(211, 384)
        Me.cmbPayment.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbPayment.Name = "cmbPayment"
        Me.cmbPayment.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbPayment.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPayment.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPayment.Properties.Appearance.Options.UseBackColor = True
        Me.cmbPayment.Properties.Appearance.Options.UseFont = True
        Me.cmbPayment.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPayment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPayment.Properties.Items.AddRange(New Object() {"Cash", "BCA", "BRI"})
        Me.cmbPayment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPayment.Size = New System.Drawing.Size(720, 26)
        Me.cmbPayment.TabIndex = 47
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl48.Location = New System.Drawing.Point(32, 387)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(112, 20)
        Me.LabelControl48.TabIndex = 46
        Me.LabelControl48.Text = "Payment Type"
        '
        'txtKodeTransaksiHidden
        '
        Me.txtKodeTransaksiHidden.EditValue = "OTOMATIS"
        Me.txtKodeTransaksiHidden.Location = New System.Drawing.Point(679, 64)
        Me.txtKodeTransaksiHidden.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKodeTransaksiHidden.Name = "txtKodeTransaksiHidden"
        Me.txtKodeTransaksiHidden.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeTransaksiHidden.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeTransaksiHidden.Properties.Appearance.Options.UseFont = True
        Me.txtKodeTransaksiHidden.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeTransaksiHidden.Size = New System.Drawing.Size(252, 28)
        Me.txtKodeTransaksiHidden.TabIndex = 38
        Me.txtKodeTransaksiHidden.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtKodeTransaksiHidden.Visible = False
        '
        'btnSimpanTransaksi
        '
        Me.btnSimpanTransaksi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanTransaksi.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanTransaksi.Appearance.Options.UseFont = True
        Me.btnSimpanTransaksi.Appearance.Options.UseForeColor = True
        Me.btnSimpanTransaksi.Image = My.Resources.Resources.Actions_document_open_icon
        Me.btnSimpanTransaksi.Location = New System.Drawing.Point(344, 540)
        Me.btnSimpanTransaksi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpanTransaksi.Name = "btnSimpanTransaksi"
        Me.btnSimpanTransaksi.Size = New System.Drawing.Size(186, 48)
        Me.btnSimpanTransaksi.TabIndex = 10
        Me.btnSimpanTransaksi.Text = "Simpan Transaksi"
        '
        'btnClear
        '
        Me.btnClear.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnClear.Appearance.Options.UseFont = True
        Me.btnClear.Appearance.Options.UseForeColor = True
        Me.btnClear.Image = My.Resources.Resources.btnNew
        Me.btnClear.Location = New System.Drawing.Point(211, 540)
        Me.btnClear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(127, 48)
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "Clear"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(32, 462)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(116, 18)
        Me.LabelControl11.TabIndex = 37
        Me.LabelControl11.Text = "Ket. Penggunaa"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(32, 347)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(70, 18)
        Me.LabelControl10.TabIndex = 35
        Me.LabelControl10.Text = "Sub Total"
        '
        'txtSubtotal
        '
        Me.txtSubtotal.EditValue = ""
        Me.txtSubtotal.Location = New System.Drawing.Point(211, 342)
        Me.txtSubtotal.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSubtotal.Name = "txtSubtotal"
        Me.txtSubtotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtSubtotal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubtotal.Properties.Appearance.Options.UseFont = True
        Me.txtSubtotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubtotal.Properties.ReadOnly = True
        Me.txtSubtotal.Size = New System.Drawing.Size(720, 28)
        Me.txtSubtotal.TabIndex = 7
        Me.txtSubtotal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(32, 296)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl9.TabIndex = 33
        Me.LabelControl9.Text = "Harga Satuan"
        '
        'txtHargaSatuan
        '
        Me.txtHargaSatuan.EditValue = ""
        Me.txtHargaSatuan.Location = New System.Drawing.Point(211, 291)
        Me.txtHargaSatuan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtHargaSatuan.Name = "txtHargaSatuan"
        Me.txtHargaSatuan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaSatuan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaSatuan.Properties.Appearance.Options.UseFont = True
        Me.txtHargaSatuan.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaSatuan.Size = New System.Drawing.Size(720, 28)
        Me.txtHargaSatuan.TabIndex = 6
        Me.txtHargaSatuan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(32, 260)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(27, 18)
        Me.LabelControl8.TabIndex = 31
        Me.LabelControl8.Text = "Qty"
        '
        'txtQTY
        '
        Me.txtQTY.EditValue = ""
        Me.txtQTY.Location = New System.Drawing.Point(211, 255)
        Me.txtQTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtQTY.Name = "txtQTY"
        Me.txtQTY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQTY.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQTY.Properties.Appearance.Options.UseFont = True
        Me.txtQTY.Properties.Appearance.Options.UseForeColor = True
        Me.txtQTY.Size = New System.Drawing.Size(720, 28)
        Me.txtQTY.TabIndex = 5
        Me.txtQTY.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(32, 224)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(133, 18)
        Me.LabelControl7.TabIndex = 29
        Me.LabelControl7.Text = "Item Pengeluaran"
        '
        'txtItemPengeluaran
        '
        Me.txtItemPengeluaran.EditValue = ""
        Me.txtItemPengeluaran.Location = New System.Drawing.Point(211, 219)
        Me.txtItemPengeluaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtItemPengeluaran.Name = "txtItemPengeluaran"
        Me.txtItemPengeluaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemPengeluaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemPengeluaran.Properties.Appearance.Options.UseFont = True
        Me.txtItemPengeluaran.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemPengeluaran.Size = New System.Drawing.Size(720, 28)
        Me.txtItemPengeluaran.TabIndex = 4
        Me.txtItemPengeluaran.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtKeterangan
        '
        Me.txtKeterangan.EditValue = ""
        Me.txtKeterangan.Location = New System.Drawing.Point(211, 429)
        Me.txtKeterangan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKeterangan.Name = "txtKeterangan"
        Me.txtKeterangan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKeterangan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKeterangan.Properties.Appearance.Options.UseFont = True
        Me.txtKeterangan.Properties.Appearance.Options.UseForeColor = True
        Me.txtKeterangan.Size = New System.Drawing.Size(720, 93)
        Me.txtKeterangan.TabIndex = 8
        Me.txtKeterangan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnTarikDataFee)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage2.Controls.Add(Me.cmbTahun)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage2.Controls.Add(Me.cmbBulan)
        Me.XtraTabPage2.Controls.Add(Me.cmbStatus)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage2.Controls.Add(Me.SimpleButton3)
        Me.XtraTabPage2.Controls.Add(Me.GridData)
        Me.XtraTabPage2.Controls.Add(Me.PictureEdit2)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1074, 609)
        Me.XtraTabPage2.Text = "Rincian Data"
        '
        'btnTarikDataFee
        '
        Me.btnTarikDataFee.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTarikDataFee.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnTarikDataFee.Appearance.Options.UseFont = True
        Me.btnTarikDataFee.Appearance.Options.UseForeColor = True
        Me.btnTarikDataFee.Image = My.Resources.Resources.settings_icon
        Me.btnTarikDataFee.Location = New System.Drawing.Point(880, 89)
        Me.btnTarikDataFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnTarikDataFee.Name = "btnTarikDataFee"
        Me.btnTarikDataFee.Size = New System.Drawing.Size(149, 25)
        Me.btnTarikDataFee.TabIndex = 346
        Me.btnTarikDataFee.Text = "Tarik Data Fee"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.sun_2_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(768, 90)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(106, 25)
        Me.SimpleButton1.TabIndex = 345
        Me.SimpleButton1.Text = "Excel"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl21.Location = New System.Drawing.Point(218, 97)
        Me.LabelControl21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(39, 17)
        Me.LabelControl21.TabIndex = 337
        Me.LabelControl21.Text = "Tahun"
        '
        'cmbTahun
        '
        Me.cmbTahun.Location = New System.Drawing.Point(260, 93)
        Me.cmbTahun.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTahun.Name = "cmbTahun"
        Me.cmbTahun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTahun.Properties.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025"})
        Me.cmbTahun.Size = New System.Drawing.Size(141, 22)
        Me.cmbTahun.TabIndex = 336
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl22.Location = New System.Drawing.Point(18, 97)
        Me.LabelControl22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(33, 17)
        Me.LabelControl22.TabIndex = 335
        Me.LabelControl22.Text = "Bulan"
        '
        'cmbBulan
        '
        Me.cmbBulan.Location = New System.Drawing.Point(58, 93)
        Me.cmbBulan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBulan.Name = "cmbBulan"
        Me.cmbBulan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBulan.Properties.Items.AddRange(New Object() {"Januari", "Pebruari", "Maret", "April", "Mei", "Juni", "Juli", "Agustus", "September", "Oktober", "Nopember", "Desember"})
        Me.cmbBulan.Size = New System.Drawing.Size(141, 22)
        Me.cmbBulan.TabIndex = 334
        '
        'cmbStatus
        '
        Me.cmbStatus.EditValue = "All"
        Me.cmbStatus.Location = New System.Drawing.Point(488, 91)
        Me.cmbStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbStatus.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStatus.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbStatus.Properties.Appearance.Options.UseBackColor = True
        Me.cmbStatus.Properties.Appearance.Options.UseFont = True
        Me.cmbStatus.Properties.Appearance.Options.UseForeColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Items.AddRange(New Object() {"All", "Pengeluaran", "Penerimaan"})
        Me.cmbStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStatus.Size = New System.Drawing.Size(150, 24)
        Me.cmbStatus.TabIndex = 65
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl14.Location = New System.Drawing.Point(423, 94)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(42, 18)
        Me.LabelControl14.TabIndex = 64
        Me.LabelControl14.Text = "Status"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(656, 89)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(106, 25)
        Me.SimpleButton3.TabIndex = 59
        Me.SimpleButton3.Text = "Refresh"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(17, 136)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(1039, 412)
        Me.GridData.TabIndex = 58
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources._62909_pen_icon
        Me.PictureEdit2.Location = New System.Drawing.Point(17, 21)
        Me.PictureEdit2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit2.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit2.TabIndex = 57
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(62, 43)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(465, 18)
        Me.LabelControl12.TabIndex = 56
        Me.LabelControl12.Text = "Halaman ini digunakan untuk melihat Transaksi Pengeluaran per Periode"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(62, 20)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(302, 18)
        Me.LabelControl13.TabIndex = 55
        Me.LabelControl13.Text = "Data Transaksi Pengeluaran per Tanggal"
        '
        'frmTransaksiPengeluaranAccounting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1109, 664)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "frmTransaksiPengeluaranAccounting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Transaksi Pengeluaran"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKategoriPengeluaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalTransaksi.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalTransaksi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAccountingLogin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUserBelanja.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.cmbPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeTransaksiHidden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubtotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaSatuan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQTY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemPengeluaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeterangan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKategoriPengeluaran As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtTanggalTransaksi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAccountingLogin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUserBelanja As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItemPengeluaran As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHargaSatuan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtQTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubtotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKeterangan As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnClear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSimpanTransaksi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtKodeTransaksiHidden As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbPayment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTahun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBulan As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTarikDataFee As DevExpress.XtraEditors.SimpleButton
End Class
