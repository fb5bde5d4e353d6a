<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditpembayaranAccount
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
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaran = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbTrip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtPassengerName = New DevExpress.XtraEditors.TextEdit()
        Me.cmbAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNominalBayar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaranEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNominalPembayaranBaru = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBayar = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTicketNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTanggalBayarAsli = New DevExpress.XtraEditors.DateEdit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassengerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaranEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalPembayaranBaru.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTanggalBayarAsli.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTanggalBayarAsli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(19, 126)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl5.TabIndex = 115
        Me.LabelControl5.Text = "Agent"
        '
        'dtDateDepart
        '
        Me.dtDateDepart.Location = New System.Drawing.Point(194, 225)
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
        Me.dtDateDepart.TabIndex = 122
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(19, 438)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(136, 18)
        Me.LabelControl13.TabIndex = 132
        Me.LabelControl13.Text = "Jenis Pembayaran"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(19, 161)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(66, 18)
        Me.LabelControl7.TabIndex = 116
        Me.LabelControl7.Text = "Tipe Trip"
        '
        'cmbJenisPembayaran
        '
        Me.cmbJenisPembayaran.AllowDrop = True
        Me.cmbJenisPembayaran.EditValue = ""
        Me.cmbJenisPembayaran.Location = New System.Drawing.Point(194, 433)
        Me.cmbJenisPembayaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbJenisPembayaran.Name = "cmbJenisPembayaran"
        Me.cmbJenisPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaran.Properties.Items.AddRange(New Object() {"Cash", "Bank BCA", "Bank BRI"})
        Me.cmbJenisPembayaran.Properties.ReadOnly = True
        Me.cmbJenisPembayaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaran.Size = New System.Drawing.Size(339, 28)
        Me.cmbJenisPembayaran.TabIndex = 2
        '
        'cmbTrip
        '
        Me.cmbTrip.Location = New System.Drawing.Point(194, 156)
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
        Me.cmbTrip.TabIndex = 114
        '
        'txtPassengerName
        '
        Me.txtPassengerName.Location = New System.Drawing.Point(194, 293)
        Me.txtPassengerName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPassengerName.Name = "txtPassengerName"
        Me.txtPassengerName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPassengerName.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPassengerName.Properties.Appearance.Options.UseFont = True
        Me.txtPassengerName.Properties.Appearance.Options.UseForeColor = True
        Me.txtPassengerName.Properties.ReadOnly = True
        Me.txtPassengerName.Size = New System.Drawing.Size(339, 28)
        Me.txtPassengerName.TabIndex = 130
        Me.txtPassengerName.ToolTip = "Klik untuk memilih Agent"
        Me.txtPassengerName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(194, 122)
        Me.cmbAgent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.ReadOnly = True
        Me.cmbAgent.Size = New System.Drawing.Size(339, 28)
        Me.cmbAgent.TabIndex = 117
        Me.cmbAgent.ToolTip = "Klik untuk memilih Agent"
        Me.cmbAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(19, 297)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(125, 18)
        Me.LabelControl12.TabIndex = 129
        Me.LabelControl12.Text = "Passenger Name"
        '
        'cmbDepart
        '
        Me.cmbDepart.Location = New System.Drawing.Point(194, 191)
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
        Me.cmbDepart.TabIndex = 120
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(17, 330)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(541, 18)
        Me.LabelControl11.TabIndex = 128
        Me.LabelControl11.Text = "______________________________________________________"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(19, 196)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl15.TabIndex = 118
        Me.LabelControl15.Text = "Departure"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(19, 230)
        Me.LabelControl19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(35, 18)
        Me.LabelControl19.TabIndex = 119
        Me.LabelControl19.Text = "Date"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(19, 263)
        Me.LabelControl20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(91, 18)
        Me.LabelControl20.TabIndex = 121
        Me.LabelControl20.Text = "Time Depart"
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Location = New System.Drawing.Point(194, 260)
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
        Me.cmbTimeDepart.TabIndex = 123
        '
        'txtNominalBayar
        '
        Me.txtNominalBayar.EditValue = ""
        Me.txtNominalBayar.Location = New System.Drawing.Point(194, 399)
        Me.txtNominalBayar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalBayar.Name = "txtNominalBayar"
        Me.txtNominalBayar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNominalBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalBayar.Properties.Appearance.Options.UseFont = True
        Me.txtNominalBayar.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalBayar.Properties.ReadOnly = True
        Me.txtNominalBayar.Size = New System.Drawing.Size(339, 28)
        Me.txtNominalBayar.TabIndex = 1
        Me.txtNominalBayar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(19, 402)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl1.TabIndex = 125
        Me.LabelControl1.Text = "Nominal Bayar"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(16, 23)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 135
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(61, 46)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(448, 16)
        Me.LabelControl2.TabIndex = 134
        Me.LabelControl2.Text = "Halaman ini digunakan oleh Owner untuk melakukan edit pembayaran Account"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblStatusKontrol.Location = New System.Drawing.Point(61, 22)
        Me.lblStatusKontrol.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(420, 24)
        Me.lblStatusKontrol.TabIndex = 133
        Me.lblStatusKontrol.Text = "Form Edit Pembayaran Account (Piutang)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(19, 368)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(163, 22)
        Me.LabelControl4.TabIndex = 136
        Me.LabelControl4.Text = "Pembayaran Awal"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(19, 526)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(162, 22)
        Me.LabelControl3.TabIndex = 141
        Me.LabelControl3.Text = "Pembayaran Baru"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(19, 596)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(136, 18)
        Me.LabelControl6.TabIndex = 140
        Me.LabelControl6.Text = "Jenis Pembayaran"
        '
        'cmbJenisPembayaranEdit
        '
        Me.cmbJenisPembayaranEdit.EditValue = ""
        Me.cmbJenisPembayaranEdit.Location = New System.Drawing.Point(194, 591)
        Me.cmbJenisPembayaranEdit.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbJenisPembayaranEdit.Name = "cmbJenisPembayaranEdit"
        Me.cmbJenisPembayaranEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaranEdit.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaranEdit.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaranEdit.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaranEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaranEdit.Properties.Items.AddRange(New Object() {"Cash", "Bank BCA", "Bank BRI"})
        Me.cmbJenisPembayaranEdit.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaranEdit.Size = New System.Drawing.Size(339, 28)
        Me.cmbJenisPembayaranEdit.TabIndex = 4
        '
        'txtNominalPembayaranBaru
        '
        Me.txtNominalPembayaranBaru.EditValue = ""
        Me.txtNominalPembayaranBaru.Location = New System.Drawing.Point(194, 556)
        Me.txtNominalPembayaranBaru.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalPembayaranBaru.Name = "txtNominalPembayaranBaru"
        Me.txtNominalPembayaranBaru.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNominalPembayaranBaru.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalPembayaranBaru.Properties.Appearance.Options.UseFont = True
        Me.txtNominalPembayaranBaru.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalPembayaranBaru.Size = New System.Drawing.Size(339, 28)
        Me.txtNominalPembayaranBaru.TabIndex = 3
        Me.txtNominalPembayaranBaru.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(19, 560)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(110, 18)
        Me.LabelControl8.TabIndex = 138
        Me.LabelControl8.Text = "Nominal Bayar"
        '
        'btnBayar
        '
        Me.btnBayar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBayar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnBayar.Appearance.Options.UseFont = True
        Me.btnBayar.Appearance.Options.UseForeColor = True
        Me.btnBayar.Image = My.Resources.Resources.switch_on_icon
        Me.btnBayar.Location = New System.Drawing.Point(338, 647)
        Me.btnBayar.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnBayar.Name = "btnBayar"
        Me.btnBayar.Size = New System.Drawing.Size(195, 47)
        Me.btnBayar.TabIndex = 5
        Me.btnBayar.Text = "Update Pembayaran"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(19, 91)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(109, 18)
        Me.LabelControl9.TabIndex = 143
        Me.LabelControl9.Text = "Ticket Number"
        '
        'txtTicketNumber
        '
        Me.txtTicketNumber.Location = New System.Drawing.Point(194, 87)
        Me.txtTicketNumber.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTicketNumber.Name = "txtTicketNumber"
        Me.txtTicketNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTicketNumber.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTicketNumber.Properties.Appearance.Options.UseFont = True
        Me.txtTicketNumber.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicketNumber.Properties.ReadOnly = True
        Me.txtTicketNumber.Size = New System.Drawing.Size(339, 28)
        Me.txtTicketNumber.TabIndex = 144
        Me.txtTicketNumber.ToolTip = "Klik untuk memilih Agent"
        Me.txtTicketNumber.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl10.Location = New System.Drawing.Point(19, 472)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(156, 18)
        Me.LabelControl10.TabIndex = 146
        Me.LabelControl10.Text = "Tanggal Pembayaran"
        '
        'txtTanggalBayarAsli
        '
        Me.txtTanggalBayarAsli.EditValue = Nothing
        Me.txtTanggalBayarAsli.Location = New System.Drawing.Point(194, 468)
        Me.txtTanggalBayarAsli.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTanggalBayarAsli.Name = "txtTanggalBayarAsli"
        Me.txtTanggalBayarAsli.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTanggalBayarAsli.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTanggalBayarAsli.Properties.Appearance.Options.UseFont = True
        Me.txtTanggalBayarAsli.Properties.Appearance.Options.UseForeColor = True
        Me.txtTanggalBayarAsli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTanggalBayarAsli.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtTanggalBayarAsli.Size = New System.Drawing.Size(339, 26)
        Me.txtTanggalBayarAsli.TabIndex = 147
        '
        'frmEditpembayaranAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(551, 717)
        Me.Controls.Add(Me.txtTanggalBayarAsli)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtTicketNumber)
        Me.Controls.Add(Me.btnBayar)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cmbJenisPembayaranEdit)
        Me.Controls.Add(Me.txtNominalPembayaranBaru)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.dtDateDepart)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cmbJenisPembayaran)
        Me.Controls.Add(Me.cmbTrip)
        Me.Controls.Add(Me.txtPassengerName)
        Me.Controls.Add(Me.cmbAgent)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.cmbDepart)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.cmbTimeDepart)
        Me.Controls.Add(Me.txtNominalBayar)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmEditpembayaranAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Edit Pembayaran Account"
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassengerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaranEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalPembayaranBaru.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTanggalBayarAsli.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTanggalBayarAsli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaran As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbTrip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPassengerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTimeDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNominalBayar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaranEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNominalPembayaranBaru As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBayar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTicketNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTanggalBayarAsli As DevExpress.XtraEditors.DateEdit
End Class
