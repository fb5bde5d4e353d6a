<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBayarFeeSatuan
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
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPassengerName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrintDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblPrintBy = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahdiBayarkan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNominalBayar = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotalKewajiban = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalKewajiban = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTimeDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbAgent = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTrip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaran = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtPassengerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahdiBayarkan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 32)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 40
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 54)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(460, 18)
        Me.LabelControl2.TabIndex = 39
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk mengeluarkan fee"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblStatusKontrol.Location = New System.Drawing.Point(58, 31)
        Me.lblStatusKontrol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(384, 24)
        Me.lblStatusKontrol.TabIndex = 38
        Me.lblStatusKontrol.Text = "Form Bayar Pengeluaran Fee (Komisi)"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(14, 89)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(568, 625)
        Me.XtraTabControl1.TabIndex = 79
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage1})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridData)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(562, 594)
        Me.XtraTabPage2.Text = "History Pembayaran"
        '
        'GridData
        '
        Me.GridData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(0, 0)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(562, 594)
        Me.GridData.TabIndex = 0
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.cmbJenisPembayaran)
        Me.XtraTabPage1.Controls.Add(Me.txtPassengerName)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.lblPrintDate)
        Me.XtraTabPage1.Controls.Add(Me.lblPrintBy)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton2)
        Me.XtraTabPage1.Controls.Add(Me.SimpleButton1)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.txtJumlahdiBayarkan)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.txtJumlahFee)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.txtNominalBayar)
        Me.XtraTabPage1.Controls.Add(Me.lblTotalKewajiban)
        Me.XtraTabPage1.Controls.Add(Me.txtTotalKewajiban)
        Me.XtraTabPage1.Controls.Add(Me.cmbTimeDepart)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage1.Controls.Add(Me.cmbDepart)
        Me.XtraTabPage1.Controls.Add(Me.cmbAgent)
        Me.XtraTabPage1.Controls.Add(Me.cmbTrip)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.dtDateDepart)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(562, 594)
        Me.XtraTabPage1.Text = "Input Pembayaran"
        '
        'txtPassengerName
        '
        Me.txtPassengerName.Location = New System.Drawing.Point(191, 196)
        Me.txtPassengerName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPassengerName.Name = "txtPassengerName"
        Me.txtPassengerName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPassengerName.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPassengerName.Properties.Appearance.Options.UseFont = True
        Me.txtPassengerName.Properties.Appearance.Options.UseForeColor = True
        Me.txtPassengerName.Properties.ReadOnly = True
        Me.txtPassengerName.Size = New System.Drawing.Size(339, 28)
        Me.txtPassengerName.TabIndex = 107
        Me.txtPassengerName.ToolTip = "Klik untuk memilih Agent"
        Me.txtPassengerName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(27, 199)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(125, 18)
        Me.LabelControl12.TabIndex = 106
        Me.LabelControl12.Text = "Passenger Name"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(26, 233)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(541, 18)
        Me.LabelControl11.TabIndex = 105
        Me.LabelControl11.Text = "______________________________________________________"
        '
        'lblPrintDate
        '
        Me.lblPrintDate.EditValue = Nothing
        Me.lblPrintDate.Location = New System.Drawing.Point(106, 514)
        Me.lblPrintDate.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPrintDate.Name = "lblPrintDate"
        Me.lblPrintDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblPrintDate.Properties.Appearance.Options.UseFont = True
        Me.lblPrintDate.Properties.Appearance.Options.UseForeColor = True
        Me.lblPrintDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lblPrintDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.lblPrintDate.Size = New System.Drawing.Size(143, 26)
        Me.lblPrintDate.TabIndex = 104
        Me.lblPrintDate.Visible = False
        '
        'lblPrintBy
        '
        Me.lblPrintBy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintBy.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblPrintBy.Location = New System.Drawing.Point(106, 543)
        Me.lblPrintBy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblPrintBy.Name = "lblPrintBy"
        Me.lblPrintBy.Size = New System.Drawing.Size(8, 17)
        Me.lblPrintBy.TabIndex = 103
        Me.lblPrintBy.Text = "X"
        Me.lblPrintBy.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl10.Location = New System.Drawing.Point(94, 543)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(5, 17)
        Me.LabelControl10.TabIndex = 102
        Me.LabelControl10.Text = ":"
        Me.LabelControl10.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl9.Location = New System.Drawing.Point(94, 521)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(5, 17)
        Me.LabelControl9.TabIndex = 101
        Me.LabelControl9.Text = ":"
        Me.LabelControl9.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl8.Location = New System.Drawing.Point(28, 543)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(48, 17)
        Me.LabelControl8.TabIndex = 100
        Me.LabelControl8.Text = "Print By"
        Me.LabelControl8.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl4.Location = New System.Drawing.Point(28, 521)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(65, 17)
        Me.LabelControl4.TabIndex = 99
        Me.LabelControl4.Text = "Print Date "
        Me.LabelControl4.Visible = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(273, 467)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(133, 47)
        Me.SimpleButton2.TabIndex = 96
        Me.SimpleButton2.Text = "Cetak Invoice"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(413, 467)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(118, 47)
        Me.SimpleButton1.TabIndex = 97
        Me.SimpleButton1.Text = "Bayar"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(27, 418)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(153, 20)
        Me.LabelControl6.TabIndex = 98
        Me.LabelControl6.Text = "Jumlah Bayar (Rp.)"
        '
        'txtJumlahdiBayarkan
        '
        Me.txtJumlahdiBayarkan.EditValue = ""
        Me.txtJumlahdiBayarkan.Location = New System.Drawing.Point(191, 414)
        Me.txtJumlahdiBayarkan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahdiBayarkan.Name = "txtJumlahdiBayarkan"
        Me.txtJumlahdiBayarkan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahdiBayarkan.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahdiBayarkan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahdiBayarkan.Properties.Appearance.Options.UseBackColor = True
        Me.txtJumlahdiBayarkan.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahdiBayarkan.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahdiBayarkan.Size = New System.Drawing.Size(339, 26)
        Me.txtJumlahdiBayarkan.TabIndex = 95
        Me.txtJumlahdiBayarkan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(27, 340)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl3.TabIndex = 94
        Me.LabelControl3.Text = "Jumlah FEE"
        '
        'txtJumlahFee
        '
        Me.txtJumlahFee.EditValue = "250.000"
        Me.txtJumlahFee.Location = New System.Drawing.Point(191, 336)
        Me.txtJumlahFee.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtJumlahFee.Name = "txtJumlahFee"
        Me.txtJumlahFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahFee.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahFee.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahFee.Properties.ReadOnly = True
        Me.txtJumlahFee.Size = New System.Drawing.Size(339, 26)
        Me.txtJumlahFee.TabIndex = 93
        Me.txtJumlahFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(27, 305)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl1.TabIndex = 92
        Me.LabelControl1.Text = "Nominal Bayar"
        '
        'txtNominalBayar
        '
        Me.txtNominalBayar.EditValue = "250.000"
        Me.txtNominalBayar.Location = New System.Drawing.Point(191, 302)
        Me.txtNominalBayar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalBayar.Name = "txtNominalBayar"
        Me.txtNominalBayar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNominalBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalBayar.Properties.Appearance.Options.UseFont = True
        Me.txtNominalBayar.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalBayar.Properties.ReadOnly = True
        Me.txtNominalBayar.Size = New System.Drawing.Size(339, 28)
        Me.txtNominalBayar.TabIndex = 91
        Me.txtNominalBayar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'lblTotalKewajiban
        '
        Me.lblTotalKewajiban.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalKewajiban.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTotalKewajiban.Location = New System.Drawing.Point(27, 271)
        Me.lblTotalKewajiban.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblTotalKewajiban.Name = "lblTotalKewajiban"
        Me.lblTotalKewajiban.Size = New System.Drawing.Size(144, 18)
        Me.lblTotalKewajiban.TabIndex = 90
        Me.lblTotalKewajiban.Text = "Nominal Kewajiban"
        '
        'txtTotalKewajiban
        '
        Me.txtTotalKewajiban.EditValue = "250.000"
        Me.txtTotalKewajiban.Location = New System.Drawing.Point(191, 267)
        Me.txtTotalKewajiban.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTotalKewajiban.Name = "txtTotalKewajiban"
        Me.txtTotalKewajiban.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTotalKewajiban.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseFont = True
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalKewajiban.Properties.ReadOnly = True
        Me.txtTotalKewajiban.Size = New System.Drawing.Size(339, 28)
        Me.txtTotalKewajiban.TabIndex = 89
        Me.txtTotalKewajiban.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Location = New System.Drawing.Point(191, 162)
        Me.cmbTimeDepart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTimeDepart.Name = "cmbTimeDepart"
        Me.cmbTimeDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepart.Properties.ReadOnly = True
        Me.cmbTimeDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepart.Size = New System.Drawing.Size(339, 28)
        Me.cmbTimeDepart.TabIndex = 88
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(27, 166)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl20.TabIndex = 86
        Me.LabelControl20.Text = "Time Depart"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(27, 133)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(35, 18)
        Me.LabelControl19.TabIndex = 84
        Me.LabelControl19.Text = "Date"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(27, 98)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl15.TabIndex = 83
        Me.LabelControl15.Text = "Departure"
        '
        'cmbDepart
        '
        Me.cmbDepart.Location = New System.Drawing.Point(191, 94)
        Me.cmbDepart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbDepart.Name = "cmbDepart"
        Me.cmbDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepart.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbDepart.Properties.ReadOnly = True
        Me.cmbDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepart.Size = New System.Drawing.Size(339, 28)
        Me.cmbDepart.TabIndex = 85
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(191, 25)
        Me.cmbAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.ReadOnly = True
        Me.cmbAgent.Size = New System.Drawing.Size(339, 28)
        Me.cmbAgent.TabIndex = 82
        Me.cmbAgent.ToolTip = "Klik untuk memilih Agent"
        Me.cmbAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'cmbTrip
        '
        Me.cmbTrip.Location = New System.Drawing.Point(191, 59)
        Me.cmbTrip.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTrip.Name = "cmbTrip"
        Me.cmbTrip.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTrip.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTrip.Properties.Appearance.Options.UseFont = True
        Me.cmbTrip.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTrip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrip.Properties.Items.AddRange(New Object() {"Ticket Only (Stay)", "Ticket Only Return Today", "Snorkeling Trip", "One Day Trip", "Stay Well Package", "Nusa Penida Twin Islands", "Nusa Penida West Trip", "Nusa Ceningan Trip"})
        Me.cmbTrip.Properties.ReadOnly = True
        Me.cmbTrip.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTrip.Size = New System.Drawing.Size(339, 28)
        Me.cmbTrip.TabIndex = 79
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(27, 28)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl5.TabIndex = 80
        Me.LabelControl5.Text = "Agent"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(27, 64)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(66, 18)
        Me.LabelControl7.TabIndex = 81
        Me.LabelControl7.Text = "Tipe Trip"
        '
        'dtDateDepart
        '
        Me.dtDateDepart.Location = New System.Drawing.Point(191, 128)
        Me.dtDateDepart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtDateDepart.Name = "dtDateDepart"
        Me.dtDateDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepart.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepart.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepart.Properties.Mask.EditMask = "d"
        Me.dtDateDepart.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtDateDepart.Properties.ReadOnly = True
        Me.dtDateDepart.Size = New System.Drawing.Size(339, 26)
        Me.dtDateDepart.TabIndex = 87
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(28, 375)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(136, 18)
        Me.LabelControl13.TabIndex = 115
        Me.LabelControl13.Text = "Jenis Pembayaran"
        '
        'cmbJenisPembayaran
        '
        Me.cmbJenisPembayaran.EditValue = "Cash"
        Me.cmbJenisPembayaran.Location = New System.Drawing.Point(192, 370)
        Me.cmbJenisPembayaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbJenisPembayaran.Name = "cmbJenisPembayaran"
        Me.cmbJenisPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaran.Properties.Items.AddRange(New Object() {"Cash", "Bank BCA", "Bank BRI"})
        Me.cmbJenisPembayaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaran.Size = New System.Drawing.Size(339, 28)
        Me.cmbJenisPembayaran.TabIndex = 114
        '
        'frmBayarFeeSatuan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 729)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmBayarFeeSatuan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Pembayaran Fee per Satuan Transaksi"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtPassengerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahdiBayarkan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtPassengerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrintDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPrintBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahdiBayarkan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNominalBayar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotalKewajiban As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalKewajiban As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTimeDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTrip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaran As DevExpress.XtraEditors.ComboBoxEdit
End Class
