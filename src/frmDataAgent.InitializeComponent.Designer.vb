Partial Class frmDataAgent
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUsername = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhone = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlamat = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNamaAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggalKontrak = New DevExpress.XtraEditors.DateEdit()
        Me.dtTanggalBerakhir = New DevExpress.XtraEditors.DateEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNARTChildEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNARTAdultEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAOWChildEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAOWAdultEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNARTChildInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNARTAdultInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAOWChildInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAOWAdultInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIRTChildEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIRTAdultEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIOWChildEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIOWAdultEx = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIRTChildInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIRTAdultInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIOWChildInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNIOWAdultInclude = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSimpanBooking = New DevExpress.XtraEditors.SimpleButton()
        Me.ckSaldo = New DevExpress.XtraEditors.CheckEdit()
        Me.ckAccount = New DevExpress.XtraEditors.CheckEdit()
        Me.ckKredit = New DevExpress.XtraEditors.CheckEdit()
        Me.ckCash = New DevExpress.XtraEditors.CheckEdit()
        Me.txtPaketSpesial = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaket5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaket4 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaket3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaket2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPaket1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.txtActivities = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHotel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeAgent = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlamat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalKontrak.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalKontrak.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBerakhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalBerakhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.txtWNARTChildEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNARTAdultEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAOWChildEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAOWAdultEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNARTChildInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNARTAdultInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAOWChildInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAOWAdultInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtWNIRTChildEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIRTAdultEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIOWChildEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIOWAdultEx.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIRTChildInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIRTAdultInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIOWChildInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNIOWAdultInclude.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.ckSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckKredit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaketSpesial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaket5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaket4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaket3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaket2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPaket1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActivities.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHotel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(16, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 57
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(54, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(405, 14)
        Me.LabelControl2.TabIndex = 56
        Me.LabelControl2.Text = "Halaman ini digunakan oleh sales untuk melakukan manajemen data Agent"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(54, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(78, 17)
        Me.LabelControl1.TabIndex = 55
        Me.LabelControl1.Text = "Data Agent"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(16, 61)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(725, 345)
        Me.XtraTabControl1.TabIndex = 58
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.txtPassword)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.txtUsername)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.txtEmail)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.txtPhone)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.txtAlamat)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtNamaAgent)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.dtTanggalKontrak)
        Me.XtraTabPage1.Controls.Add(Me.dtTanggalBerakhir)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(719, 317)
        Me.XtraTabPage1.Text = "Data Agent"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(445, 151)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPassword.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPassword.Properties.Appearance.Options.UseFont = True
        Me.txtPassword.Properties.Appearance.Options.UseForeColor = True
        Me.txtPassword.Size = New System.Drawing.Size(246, 22)
        Me.txtPassword.TabIndex = 8
        Me.txtPassword.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(366, 155)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl9.TabIndex = 34
        Me.LabelControl9.Text = "Password"
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(95, 150)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtUsername.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtUsername.Properties.Appearance.Options.UseFont = True
        Me.txtUsername.Properties.Appearance.Options.UseForeColor = True
        Me.txtUsername.Size = New System.Drawing.Size(246, 22)
        Me.txtUsername.TabIndex = 7
        Me.txtUsername.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(16, 154)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl10.TabIndex = 32
        Me.LabelControl10.Text = "Username"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(366, 126)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl8.TabIndex = 30
        Me.LabelControl8.Text = "Tgl. Berakhir"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(16, 126)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl6.TabIndex = 28
        Me.LabelControl6.Text = "Tgl. Kontrak"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(95, 94)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtEmail.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.Appearance.Options.UseForeColor = True
        Me.txtEmail.Size = New System.Drawing.Size(596, 22)
        Me.txtEmail.TabIndex = 4
        Me.txtEmail.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(16, 98)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(31, 14)
        Me.LabelControl7.TabIndex = 26
        Me.LabelControl7.Text = "Email"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(445, 67)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPhone.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPhone.Properties.Appearance.Options.UseFont = True
        Me.txtPhone.Properties.Appearance.Options.UseForeColor = True
        Me.txtPhone.Size = New System.Drawing.Size(246, 22)
        Me.txtPhone.TabIndex = 3
        Me.txtPhone.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(366, 71)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl5.TabIndex = 24
        Me.LabelControl5.Text = "Phone"
        '
        'txtAlamat
        '
        Me.txtAlamat.Location = New System.Drawing.Point(95, 66)
        Me.txtAlamat.Name = "txtAlamat"
        Me.txtAlamat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAlamat.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAlamat.Properties.Appearance.Options.UseFont = True
        Me.txtAlamat.Properties.Appearance.Options.UseForeColor = True
        Me.txtAlamat.Size = New System.Drawing.Size(246, 22)
        Me.txtAlamat.TabIndex = 2
        Me.txtAlamat.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(16, 70)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl4.TabIndex = 22
        Me.LabelControl4.Text = "Alamat"
        '
        'txtNamaAgent
        '
        Me.txtNamaAgent.Location = New System.Drawing.Point(95, 37)
        Me.txtNamaAgent.Name = "txtNamaAgent"
        Me.txtNamaAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNamaAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaAgent.Properties.Appearance.Options.UseFont = True
        Me.txtNamaAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaAgent.Size = New System.Drawing.Size(596, 22)
        Me.txtNamaAgent.TabIndex = 1
        Me.txtNamaAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(16, 40)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(75, 14)
        Me.LabelControl3.TabIndex = 20
        Me.LabelControl3.Text = "Nama Agent"
        '
        'dtTanggalKontrak
        '
        Me.dtTanggalKontrak.EditValue = Nothing
        Me.dtTanggalKontrak.Location = New System.Drawing.Point(95, 122)
        Me.dtTanggalKontrak.Name = "dtTanggalKontrak"
        Me.dtTanggalKontrak.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dtTanggalKontrak.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalKontrak.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalKontrak.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalKontrak.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalKontrak.Properties.Mask.EditMask = ""
        Me.dtTanggalKontrak.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.dtTanggalKontrak.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalKontrak.Size = New System.Drawing.Size(246, 22)
        Me.dtTanggalKontrak.TabIndex = 5
        Me.dtTanggalKontrak.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'dtTanggalBerakhir
        '
        Me.dtTanggalBerakhir.EditValue = Nothing
        Me.dtTanggalBerakhir.Location = New System.Drawing.Point(445, 122)
        Me.dtTanggalBerakhir.Name = "dtTanggalBerakhir"
        Me.dtTanggalBerakhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dtTanggalBerakhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalBerakhir.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalBerakhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalBerakhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalBerakhir.Properties.Mask.EditMask = ""
        Me.dtTanggalBerakhir.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.dtTanggalBerakhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalBerakhir.Size = New System.Drawing.Size(246, 22)
        Me.dtTanggalBerakhir.TabIndex = 6
        Me.dtTanggalBerakhir.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage2.Controls.Add(Me.txtWNARTChildEx)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl21)
        Me.XtraTabPage2.Controls.Add(Me.txtWNARTAdultEx)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl22)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl17)
        Me.XtraTabPage2.Controls.Add(Me.txtWNAOWChildEx)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl18)
        Me.XtraTabPage2.Controls.Add(Me.txtWNAOWAdultEx)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage2.Controls.Add(Me.txtWNARTChildInclude)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage2.Controls.Add(Me.txtWNARTAdultInclude)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl16)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage2.Controls.Add(Me.txtWNAOWChildInclude)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage2.Controls.Add(Me.txtWNAOWAdultInclude)
        Me.XtraTabPage2.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(719, 317)
        Me.XtraTabPage2.Text = "Harga Tiket WNA"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl20.Location = New System.Drawing.Point(19, 235)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(117, 17)
        Me.LabelControl20.TabIndex = 74
        Me.LabelControl20.Text = "Return (Exclude)"
        '
        'txtWNARTChildEx
        '
        Me.txtWNARTChildEx.Location = New System.Drawing.Point(449, 257)
        Me.txtWNARTChildEx.Name = "txtWNARTChildEx"
        Me.txtWNARTChildEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNARTChildEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNARTChildEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNARTChildEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNARTChildEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNARTChildEx.TabIndex = 16
        Me.txtWNARTChildEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl21.Location = New System.Drawing.Point(370, 261)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl21.TabIndex = 73
        Me.LabelControl21.Text = "Child"
        '
        'txtWNARTAdultEx
        '
        Me.txtWNARTAdultEx.Location = New System.Drawing.Point(99, 257)
        Me.txtWNARTAdultEx.Name = "txtWNARTAdultEx"
        Me.txtWNARTAdultEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNARTAdultEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNARTAdultEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNARTAdultEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNARTAdultEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNARTAdultEx.TabIndex = 15
        Me.txtWNARTAdultEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl22.Location = New System.Drawing.Point(20, 261)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl22.TabIndex = 71
        Me.LabelControl22.Text = "Adult "
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl17.Location = New System.Drawing.Point(19, 166)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(131, 17)
        Me.LabelControl17.TabIndex = 69
        Me.LabelControl17.Text = "One Way (Exclude)"
        '
        'txtWNAOWChildEx
        '
        Me.txtWNAOWChildEx.Location = New System.Drawing.Point(449, 188)
        Me.txtWNAOWChildEx.Name = "txtWNAOWChildEx"
        Me.txtWNAOWChildEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNAOWChildEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAOWChildEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNAOWChildEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAOWChildEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNAOWChildEx.TabIndex = 14
        Me.txtWNAOWChildEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl18.Location = New System.Drawing.Point(370, 192)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl18.TabIndex = 68
        Me.LabelControl18.Text = "Child"
        '
        'txtWNAOWAdultEx
        '
        Me.txtWNAOWAdultEx.Location = New System.Drawing.Point(99, 188)
        Me.txtWNAOWAdultEx.Name = "txtWNAOWAdultEx"
        Me.txtWNAOWAdultEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNAOWAdultEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAOWAdultEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNAOWAdultEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAOWAdultEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNAOWAdultEx.TabIndex = 13
        Me.txtWNAOWAdultEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(20, 192)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl19.TabIndex = 66
        Me.LabelControl19.Text = "Adult "
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl12.Location = New System.Drawing.Point(19, 96)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(116, 17)
        Me.LabelControl12.TabIndex = 64
        Me.LabelControl12.Text = "Return (Include)"
        '
        'txtWNARTChildInclude
        '
        Me.txtWNARTChildInclude.Location = New System.Drawing.Point(449, 118)
        Me.txtWNARTChildInclude.Name = "txtWNARTChildInclude"
        Me.txtWNARTChildInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNARTChildInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNARTChildInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNARTChildInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNARTChildInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNARTChildInclude.TabIndex = 12
        Me.txtWNARTChildInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(370, 122)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl15.TabIndex = 63
        Me.LabelControl15.Text = "Child"
        '
        'txtWNARTAdultInclude
        '
        Me.txtWNARTAdultInclude.Location = New System.Drawing.Point(99, 118)
        Me.txtWNARTAdultInclude.Name = "txtWNARTAdultInclude"
        Me.txtWNARTAdultInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNARTAdultInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNARTAdultInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNARTAdultInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNARTAdultInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNARTAdultInclude.TabIndex = 11
        Me.txtWNARTAdultInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(20, 122)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl16.TabIndex = 61
        Me.LabelControl16.Text = "Adult "
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl11.Location = New System.Drawing.Point(19, 25)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(130, 17)
        Me.LabelControl11.TabIndex = 59
        Me.LabelControl11.Text = "One Way (Include)"
        '
        'txtWNAOWChildInclude
        '
        Me.txtWNAOWChildInclude.Location = New System.Drawing.Point(449, 47)
        Me.txtWNAOWChildInclude.Name = "txtWNAOWChildInclude"
        Me.txtWNAOWChildInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNAOWChildInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAOWChildInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNAOWChildInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAOWChildInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNAOWChildInclude.TabIndex = 10
        Me.txtWNAOWChildInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(370, 51)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl13.TabIndex = 38
        Me.LabelControl13.Text = "Child"
        '
        'txtWNAOWAdultInclude
        '
        Me.txtWNAOWAdultInclude.Location = New System.Drawing.Point(99, 47)
        Me.txtWNAOWAdultInclude.Name = "txtWNAOWAdultInclude"
        Me.txtWNAOWAdultInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNAOWAdultInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAOWAdultInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNAOWAdultInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAOWAdultInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNAOWAdultInclude.TabIndex = 9
        Me.txtWNAOWAdultInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl14.Location = New System.Drawing.Point(20, 51)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl14.TabIndex = 36
        Me.LabelControl14.Text = "Adult "
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.LabelControl23)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIRTChildEx)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl24)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIRTAdultEx)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl25)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIOWChildEx)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl27)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIOWAdultEx)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl28)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl29)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIRTChildInclude)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIRTAdultInclude)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIOWChildInclude)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage3.Controls.Add(Me.txtWNIOWAdultInclude)
        Me.XtraTabPage3.Controls.Add(Me.LabelControl34)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(719, 317)
        Me.XtraTabPage3.Text = "Harga Tiket WNI"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl23.Location = New System.Drawing.Point(21, 241)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(117, 17)
        Me.LabelControl23.TabIndex = 94
        Me.LabelControl23.Text = "Return (Exclude)"
        '
        'txtWNIRTChildEx
        '
        Me.txtWNIRTChildEx.Location = New System.Drawing.Point(451, 263)
        Me.txtWNIRTChildEx.Name = "txtWNIRTChildEx"
        Me.txtWNIRTChildEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIRTChildEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIRTChildEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNIRTChildEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIRTChildEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIRTChildEx.TabIndex = 24
        Me.txtWNIRTChildEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl24.Location = New System.Drawing.Point(372, 267)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl24.TabIndex = 93
        Me.LabelControl24.Text = "Child"
        '
        'txtWNIRTAdultEx
        '
        Me.txtWNIRTAdultEx.Location = New System.Drawing.Point(101, 263)
        Me.txtWNIRTAdultEx.Name = "txtWNIRTAdultEx"
        Me.txtWNIRTAdultEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIRTAdultEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIRTAdultEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNIRTAdultEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIRTAdultEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIRTAdultEx.TabIndex = 23
        Me.txtWNIRTAdultEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl25.Location = New System.Drawing.Point(22, 267)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl25.TabIndex = 91
        Me.LabelControl25.Text = "Adult "
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl26.Location = New System.Drawing.Point(21, 172)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(131, 17)
        Me.LabelControl26.TabIndex = 89
        Me.LabelControl26.Text = "One Way (Exclude)"
        '
        'txtWNIOWChildEx
        '
        Me.txtWNIOWChildEx.Location = New System.Drawing.Point(451, 194)
        Me.txtWNIOWChildEx.Name = "txtWNIOWChildEx"
        Me.txtWNIOWChildEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIOWChildEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIOWChildEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNIOWChildEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIOWChildEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIOWChildEx.TabIndex = 22
        Me.txtWNIOWChildEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl27.Location = New System.Drawing.Point(372, 198)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl27.TabIndex = 88
        Me.LabelControl27.Text = "Child"
        '
        'txtWNIOWAdultEx
        '
        Me.txtWNIOWAdultEx.Location = New System.Drawing.Point(101, 194)
        Me.txtWNIOWAdultEx.Name = "txtWNIOWAdultEx"
        Me.txtWNIOWAdultEx.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIOWAdultEx.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIOWAdultEx.Properties.Appearance.Options.UseFont = True
        Me.txtWNIOWAdultEx.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIOWAdultEx.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIOWAdultEx.TabIndex = 21
        Me.txtWNIOWAdultEx.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl28.Location = New System.Drawing.Point(22, 198)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl28.TabIndex = 86
        Me.LabelControl28.Text = "Adult "
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl29.Location = New System.Drawing.Point(21, 102)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(116, 17)
        Me.LabelControl29.TabIndex = 84
        Me.LabelControl29.Text = "Return (Include)"
        '
        'txtWNIRTChildInclude
        '
        Me.txtWNIRTChildInclude.Location = New System.Drawing.Point(451, 124)
        Me.txtWNIRTChildInclude.Name = "txtWNIRTChildInclude"
        Me.txtWNIRTChildInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIRTChildInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIRTChildInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNIRTChildInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIRTChildInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIRTChildInclude.TabIndex = 20
        Me.txtWNIRTChildInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl30.Location = New System.Drawing.Point(372, 128)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl30.TabIndex = 83
        Me.LabelControl30.Text = "Child"
        '
        'txtWNIRTAdultInclude
        '
        Me.txtWNIRTAdultInclude.Location = New System.Drawing.Point(101, 124)
        Me.txtWNIRTAdultInclude.Name = "txtWNIRTAdultInclude"
        Me.txtWNIRTAdultInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIRTAdultInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIRTAdultInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNIRTAdultInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIRTAdultInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIRTAdultInclude.TabIndex = 19
        Me.txtWNIRTAdultInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl31.Location = New System.Drawing.Point(22, 128)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl31.TabIndex = 81
        Me.LabelControl31.Text = "Adult "
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl32.Location = New System.Drawing.Point(21, 31)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(130, 17)
        Me.LabelControl32.TabIndex = 79
        Me.LabelControl32.Text = "One Way (Include)"
        '
        'txtWNIOWChildInclude
        '
        Me.txtWNIOWChildInclude.Location = New System.Drawing.Point(451, 53)
        Me.txtWNIOWChildInclude.Name = "txtWNIOWChildInclude"
        Me.txtWNIOWChildInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIOWChildInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIOWChildInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNIOWChildInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIOWChildInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIOWChildInclude.TabIndex = 18
        Me.txtWNIOWChildInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl33.Location = New System.Drawing.Point(372, 57)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(30, 14)
        Me.LabelControl33.TabIndex = 78
        Me.LabelControl33.Text = "Child"
        '
        'txtWNIOWAdultInclude
        '
        Me.txtWNIOWAdultInclude.Location = New System.Drawing.Point(101, 53)
        Me.txtWNIOWAdultInclude.Name = "txtWNIOWAdultInclude"
        Me.txtWNIOWAdultInclude.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtWNIOWAdultInclude.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNIOWAdultInclude.Properties.Appearance.Options.UseFont = True
        Me.txtWNIOWAdultInclude.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNIOWAdultInclude.Size = New System.Drawing.Size(246, 22)
        Me.txtWNIOWAdultInclude.TabIndex = 17
        Me.txtWNIOWAdultInclude.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl34.Location = New System.Drawing.Point(22, 57)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl34.TabIndex = 76
        Me.LabelControl34.Text = "Adult "
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.btnSimpanBooking)
        Me.XtraTabPage4.Controls.Add(Me.ckSaldo)
        Me.XtraTabPage4.Controls.Add(Me.ckAccount)
        Me.XtraTabPage4.Controls.Add(Me.ckKredit)
        Me.XtraTabPage4.Controls.Add(Me.ckCash)
        Me.XtraTabPage4.Controls.Add(Me.txtPaketSpesial)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl41)
        Me.XtraTabPage4.Controls.Add(Me.txtPaket5)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl42)
        Me.XtraTabPage4.Controls.Add(Me.txtPaket4)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl39)
        Me.XtraTabPage4.Controls.Add(Me.txtPaket3)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl40)
        Me.XtraTabPage4.Controls.Add(Me.txtPaket2)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl37)
        Me.XtraTabPage4.Controls.Add(Me.txtPaket1)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl38)
        Me.XtraTabPage4.Controls.Add(Me.txtActivities)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage4.Controls.Add(Me.txtHotel)
        Me.XtraTabPage4.Controls.Add(Me.LabelControl36)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(719, 317)
        Me.XtraTabPage4.Text = "Harga Lainnya"
        '
        'btnSimpanBooking
        '
        Me.btnSimpanBooking.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSimpanBooking.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanBooking.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanBooking.Appearance.Options.UseFont = True
        Me.btnSimpanBooking.Appearance.Options.UseForeColor = True
        Me.btnSimpanBooking.Image = My.Resources.Resources.Actions_document_open_icon
        Me.btnSimpanBooking.Location = New System.Drawing.Point(268, 256)
        Me.btnSimpanBooking.Name = "btnSimpanBooking"
        Me.btnSimpanBooking.Size = New System.Drawing.Size(145, 39)
        Me.btnSimpanBooking.TabIndex = 37
        Me.btnSimpanBooking.Text = "Simpan Agent"
        '
        'ckSaldo
        '
        Me.ckSaldo.Location = New System.Drawing.Point(522, 191)
        Me.ckSaldo.Name = "ckSaldo"
        Me.ckSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ckSaldo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckSaldo.Properties.Appearance.Options.UseFont = True
        Me.ckSaldo.Properties.Appearance.Options.UseForeColor = True
        Me.ckSaldo.Properties.Caption = "Saldo"
        Me.ckSaldo.Size = New System.Drawing.Size(99, 19)
        Me.ckSaldo.TabIndex = 36
        '
        'ckAccount
        '
        Me.ckAccount.Location = New System.Drawing.Point(343, 191)
        Me.ckAccount.Name = "ckAccount"
        Me.ckAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ckAccount.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckAccount.Properties.Appearance.Options.UseFont = True
        Me.ckAccount.Properties.Appearance.Options.UseForeColor = True
        Me.ckAccount.Properties.Caption = "Account"
        Me.ckAccount.Size = New System.Drawing.Size(99, 19)
        Me.ckAccount.TabIndex = 35
        '
        'ckKredit
        '
        Me.ckKredit.Location = New System.Drawing.Point(163, 191)
        Me.ckKredit.Name = "ckKredit"
        Me.ckKredit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ckKredit.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckKredit.Properties.Appearance.Options.UseFont = True
        Me.ckKredit.Properties.Appearance.Options.UseForeColor = True
        Me.ckKredit.Properties.Caption = "Credit"
        Me.ckKredit.Size = New System.Drawing.Size(99, 19)
        Me.ckKredit.TabIndex = 34
        '
        'ckCash
        '
        Me.ckCash.Location = New System.Drawing.Point(16, 191)
        Me.ckCash.Name = "ckCash"
        Me.ckCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ckCash.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ckCash.Properties.Appearance.Options.UseFont = True
        Me.ckCash.Properties.Appearance.Options.UseForeColor = True
        Me.ckCash.Properties.Caption = "Cash"
        Me.ckCash.Size = New System.Drawing.Size(99, 19)
        Me.ckCash.TabIndex = 33
        '
        'txtPaketSpesial
        '
        Me.txtPaketSpesial.Location = New System.Drawing.Point(524, 118)
        Me.txtPaketSpesial.Name = "txtPaketSpesial"
        Me.txtPaketSpesial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPaketSpesial.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPaketSpesial.Properties.Appearance.Options.UseFont = True
        Me.txtPaketSpesial.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaketSpesial.Size = New System.Drawing.Size(169, 22)
        Me.txtPaketSpesial.TabIndex = 32
        Me.txtPaketSpesial.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl41.Location = New System.Drawing.Point(368, 122)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(129, 14)
        Me.LabelControl41.TabIndex = 94
        Me.LabelControl41.Text = "Paket Nusa Ceningan"
        '
        'txtPaket5
        '
        Me.txtPaket5.Location = New System.Drawing.Point(165, 118)
        Me.txtPaket5.Name = "txtPaket5"
        Me.txtPaket5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPaket5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPaket5.Properties.Appearance.Options.UseFont = True
        Me.txtPaket5.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaket5.Size = New System.Drawing.Size(178, 22)
        Me.txtPaket5.TabIndex = 31
        Me.txtPaket5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl42.Location = New System.Drawing.Point(18, 122)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(141, 14)
        Me.LabelControl42.TabIndex = 92
        Me.LabelControl42.Text = "Nusa Penuda West Trip"
        '
        'txtPaket4
        '
        Me.txtPaket4.Location = New System.Drawing.Point(524, 90)
        Me.txtPaket4.Name = "txtPaket4"
        Me.txtPaket4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPaket4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPaket4.Properties.Appearance.Options.UseFont = True
        Me.txtPaket4.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaket4.Size = New System.Drawing.Size(169, 22)
        Me.txtPaket4.TabIndex = 30
        Me.txtPaket4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl39.Location = New System.Drawing.Point(368, 94)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(154, 14)
        Me.LabelControl39.TabIndex = 90
        Me.LabelControl39.Text = "Nusa Penida Twin Islands"
        '
        'txtPaket3
        '
        Me.txtPaket3.Location = New System.Drawing.Point(165, 90)
        Me.txtPaket3.Name = "txtPaket3"
        Me.txtPaket3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPaket3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPaket3.Properties.Appearance.Options.UseFont = True
        Me.txtPaket3.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaket3.Size = New System.Drawing.Size(178, 22)
        Me.txtPaket3.TabIndex = 29
        Me.txtPaket3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl40.Location = New System.Drawing.Point(18, 94)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(111, 14)
        Me.LabelControl40.TabIndex = 88
        Me.LabelControl40.Text = "Stay Well Package"
        '
        'txtPaket2
        '
        Me.txtPaket2.Location = New System.Drawing.Point(524, 62)
        Me.txtPaket2.Name = "txtPaket2"
        Me.txtPaket2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPaket2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPaket2.Properties.Appearance.Options.UseFont = True
        Me.txtPaket2.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaket2.Size = New System.Drawing.Size(169, 22)
        Me.txtPaket2.TabIndex = 28
        Me.txtPaket2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl37.Location = New System.Drawing.Point(368, 66)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(78, 14)
        Me.LabelControl37.TabIndex = 86
        Me.LabelControl37.Text = "One Day Trip"
        '
        'txtPaket1
        '
        Me.txtPaket1.Location = New System.Drawing.Point(165, 62)
        Me.txtPaket1.Name = "txtPaket1"
        Me.txtPaket1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPaket1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPaket1.Properties.Appearance.Options.UseFont = True
        Me.txtPaket1.Properties.Appearance.Options.UseForeColor = True
        Me.txtPaket1.Size = New System.Drawing.Size(178, 22)
        Me.txtPaket1.TabIndex = 27
        Me.txtPaket1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl38.Location = New System.Drawing.Point(18, 66)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(92, 14)
        Me.LabelControl38.TabIndex = 84
        Me.LabelControl38.Text = "Snorkeling Trip"
        '
        'txtActivities
        '
        Me.txtActivities.Location = New System.Drawing.Point(524, 34)
        Me.txtActivities.Name = "txtActivities"
        Me.txtActivities.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtActivities.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtActivities.Properties.Appearance.Options.UseFont = True
        Me.txtActivities.Properties.Appearance.Options.UseForeColor = True
        Me.txtActivities.Size = New System.Drawing.Size(169, 22)
        Me.txtActivities.TabIndex = 26
        Me.txtActivities.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl35.Location = New System.Drawing.Point(368, 38)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl35.TabIndex = 82
        Me.LabelControl35.Text = "Activities"
        '
        'txtHotel
        '
        Me.txtHotel.Location = New System.Drawing.Point(165, 34)
        Me.txtHotel.Name = "txtHotel"
        Me.txtHotel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHotel.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHotel.Properties.Appearance.Options.UseFont = True
        Me.txtHotel.Properties.Appearance.Options.UseForeColor = True
        Me.txtHotel.Size = New System.Drawing.Size(178, 22)
        Me.txtHotel.TabIndex = 25
        Me.txtHotel.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl36.Location = New System.Drawing.Point(18, 38)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(39, 14)
        Me.LabelControl36.TabIndex = 80
        Me.LabelControl36.Text = "Hotels"
        '
        'txtKodeAgent
        '
        Me.txtKodeAgent.Location = New System.Drawing.Point(572, 28)
        Me.txtKodeAgent.Name = "txtKodeAgent"
        Me.txtKodeAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeAgent.Properties.Appearance.Options.UseFont = True
        Me.txtKodeAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeAgent.Size = New System.Drawing.Size(164, 22)
        Me.txtKodeAgent.TabIndex = 17
        Me.txtKodeAgent.ToolTip = "Isi dengan nama Staff agent yang melakukan booking"
        Me.txtKodeAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.txtKodeAgent.Visible = False
        '
        'frmDataAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 418)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtKodeAgent)
        Me.Name = "frmDataAgent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Data Agent"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlamat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalKontrak.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalKontrak.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBerakhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalBerakhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.txtWNARTChildEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNARTAdultEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAOWChildEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAOWAdultEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNARTChildInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNARTAdultInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAOWChildInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAOWAdultInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        CType(Me.txtWNIRTChildEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIRTAdultEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIOWChildEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIOWAdultEx.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIRTChildInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIRTAdultInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIOWChildInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNIOWAdultInclude.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        Me.XtraTabPage4.PerformLayout()
        CType(Me.ckSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckKredit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaketSpesial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaket5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaket4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaket3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaket2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPaket1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActivities.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHotel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
