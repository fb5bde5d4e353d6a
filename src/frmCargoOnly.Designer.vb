Partial Class frmCargoOnly
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.dtBookingDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBookedBy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCetakForm = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRemark = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPaymentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalQty = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalHarga = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlasanHilang = New DevExpress.XtraEditors.TextEdit()
        Me.lblAlasanHilang = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtKodeServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSimpanCargo = New DevExpress.XtraEditors.SimpleButton()
        Me.txtHargaCargo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItemCargo2 = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dtDateDepart = New DevExpress.XtraEditors.DateEdit()
        Me.cmbTimeDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CkOtomatis = New System.Windows.Forms.CheckBox()
        Me.lblTicketHilang = New DevExpress.XtraEditors.LabelControl()
        Me.txtTicketNumber_Belakang = New DevExpress.XtraEditors.TextEdit()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.cmbAgent = New DevExpress.XtraEditors.TextEdit()
        Me.txtPenerima = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPengirim = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHPBooked = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.lblResi = New DevExpress.XtraEditors.LabelControl()
        Me.txtTicketNumber_Depan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubTotal1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubTotal6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubTotal5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubTotal4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtSubTotal3 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSubTotal2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.dtBookingDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBookingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBookedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHarga.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlasanHilang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dtDateDepart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtTicketNumber_Belakang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPenerima.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPengirim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHPBooked.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketNumber_Depan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSubTotal2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(693, 706)
        '
        'dtBookingDate
        '
        Me.dtBookingDate.EditValue = Nothing
        Me.dtBookingDate.Location = New System.Drawing.Point(495, 38)
        Me.dtBookingDate.Name = "dtBookingDate"
        Me.dtBookingDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtBookingDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtBookingDate.Properties.Appearance.Options.UseFont = True
        Me.dtBookingDate.Properties.Appearance.Options.UseForeColor = True
        Me.dtBookingDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtBookingDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtBookingDate.Size = New System.Drawing.Size(88, 22)
        Me.dtBookingDate.TabIndex = 1
        Me.dtBookingDate.Visible = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(406, 42)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Booking Date"
        Me.LabelControl3.Visible = False
        '
        'txtBookedBy
        '
        Me.txtBookedBy.Location = New System.Drawing.Point(495, 10)
        Me.txtBookedBy.Name = "txtBookedBy"
        Me.txtBookedBy.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtBookedBy.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBookedBy.Properties.Appearance.Options.UseFont = True
        Me.txtBookedBy.Properties.Appearance.Options.UseForeColor = True
        Me.txtBookedBy.Size = New System.Drawing.Size(88, 22)
        Me.txtBookedBy.TabIndex = 4
        Me.txtBookedBy.ToolTip = "Isi dengan nama Staff agent yang melakukan booking"
        Me.txtBookedBy.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtBookedBy.Visible = False
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(406, 14)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl6.TabIndex = 16
        Me.LabelControl6.Text = "Booked By"
        Me.LabelControl6.Visible = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 10
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(50, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(533, 14)
        Me.LabelControl2.TabIndex = 9
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian reservasi untuk menginputkan data calon cargo y" & _
            "ang dikirimkan"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(50, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 17)
        Me.LabelControl1.TabIndex = 8
        Me.LabelControl1.Text = "Cargo Only"
        '
        'btnCetakForm
        '
        Me.btnCetakForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCetakForm.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakForm.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakForm.Appearance.Options.UseFont = True
        Me.btnCetakForm.Appearance.Options.UseForeColor = True
        Me.btnCetakForm.Image = My.Resources.Resources.Printer_icon_1
        Me.btnCetakForm.Location = New System.Drawing.Point(592, 17)
        Me.btnCetakForm.Name = "btnCetakForm"
        Me.btnCetakForm.Size = New System.Drawing.Size(93, 39)
        Me.btnCetakForm.TabIndex = 38
        Me.btnCetakForm.Text = "View Data"
        '
        'txtRemark
        '
        Me.txtRemark.EditValue = ""
        Me.txtRemark.Location = New System.Drawing.Point(133, 529)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtRemark.Properties.Appearance.Options.UseFont = True
        Me.txtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.txtRemark.Size = New System.Drawing.Size(552, 22)
        Me.txtRemark.TabIndex = 36
        Me.txtRemark.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(24, 533)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl11.TabIndex = 205
        Me.LabelControl11.Text = "Remark"
        '
        'cmbPaymentType
        '
        Me.cmbPaymentType.EditValue = ""
        Me.cmbPaymentType.Location = New System.Drawing.Point(133, 501)
        Me.cmbPaymentType.Name = "cmbPaymentType"
        Me.cmbPaymentType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPaymentType.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPaymentType.Properties.Appearance.Options.UseFont = True
        Me.cmbPaymentType.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPaymentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaymentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPaymentType.Size = New System.Drawing.Size(552, 22)
        Me.cmbPaymentType.TabIndex = 35
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(24, 507)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl9.TabIndex = 204
        Me.LabelControl9.Text = "Payment Type"
        '
        'txtTotalQty
        '
        Me.txtTotalQty.EditValue = "0"
        Me.txtTotalQty.Location = New System.Drawing.Point(422, 473)
        Me.txtTotalQty.Name = "txtTotalQty"
        Me.txtTotalQty.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTotalQty.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalQty.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalQty.Properties.Appearance.Options.UseFont = True
        Me.txtTotalQty.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalQty.Size = New System.Drawing.Size(57, 22)
        Me.txtTotalQty.TabIndex = 33
        Me.txtTotalQty.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(359, 478)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl15.TabIndex = 200
        Me.LabelControl15.Text = "Total Qty"
        '
        'txtTotalHarga
        '
        Me.txtTotalHarga.EditValue = "0"
        Me.txtTotalHarga.Location = New System.Drawing.Point(578, 474)
        Me.txtTotalHarga.Name = "txtTotalHarga"
        Me.txtTotalHarga.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotalHarga.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalHarga.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalHarga.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalHarga.Properties.Appearance.Options.UseFont = True
        Me.txtTotalHarga.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalHarga.Size = New System.Drawing.Size(107, 22)
        Me.txtTotalHarga.TabIndex = 34
        Me.txtTotalHarga.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtHargaCargo1
        '
        Me.txtHargaCargo1.EditValue = "0"
        Me.txtHargaCargo1.Location = New System.Drawing.Point(485, 320)
        Me.txtHargaCargo1.Name = "txtHargaCargo1"
        Me.txtHargaCargo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo1.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo1.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo1.Size = New System.Drawing.Size(87, 22)
        Me.txtHargaCargo1.TabIndex = 11
        Me.txtHargaCargo1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtQtyCargo1
        '
        Me.txtQtyCargo1.EditValue = "0"
        Me.txtQtyCargo1.Location = New System.Drawing.Point(422, 320)
        Me.txtQtyCargo1.Name = "txtQtyCargo1"
        Me.txtQtyCargo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo1.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo1.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo1.Size = New System.Drawing.Size(57, 22)
        Me.txtQtyCargo1.TabIndex = 10
        Me.txtQtyCargo1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtItemCargo1
        '
        Me.txtItemCargo1.Location = New System.Drawing.Point(20, 320)
        Me.txtItemCargo1.Name = "txtItemCargo1"
        Me.txtItemCargo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo1.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo1.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo1.Size = New System.Drawing.Size(396, 22)
        Me.txtItemCargo1.TabIndex = 9
        Me.txtItemCargo1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtHargaCargo6
        '
        Me.txtHargaCargo6.EditValue = "0"
        Me.txtHargaCargo6.Location = New System.Drawing.Point(485, 445)
        Me.txtHargaCargo6.Name = "txtHargaCargo6"
        Me.txtHargaCargo6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo6.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo6.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo6.Size = New System.Drawing.Size(87, 22)
        Me.txtHargaCargo6.TabIndex = 31
        Me.txtHargaCargo6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtQtyCargo6
        '
        Me.txtQtyCargo6.EditValue = "0"
        Me.txtQtyCargo6.Location = New System.Drawing.Point(422, 445)
        Me.txtQtyCargo6.Name = "txtQtyCargo6"
        Me.txtQtyCargo6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo6.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo6.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo6.Size = New System.Drawing.Size(57, 22)
        Me.txtQtyCargo6.TabIndex = 30
        Me.txtQtyCargo6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtItemCargo6
        '
        Me.txtItemCargo6.Location = New System.Drawing.Point(20, 445)
        Me.txtItemCargo6.Name = "txtItemCargo6"
        Me.txtItemCargo6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo6.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo6.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo6.Size = New System.Drawing.Size(396, 22)
        Me.txtItemCargo6.TabIndex = 29
        Me.txtItemCargo6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtHargaCargo5
        '
        Me.txtHargaCargo5.EditValue = "0"
        Me.txtHargaCargo5.Location = New System.Drawing.Point(485, 420)
        Me.txtHargaCargo5.Name = "txtHargaCargo5"
        Me.txtHargaCargo5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo5.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo5.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo5.Size = New System.Drawing.Size(87, 22)
        Me.txtHargaCargo5.TabIndex = 27
        Me.txtHargaCargo5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtQtyCargo5
        '
        Me.txtQtyCargo5.EditValue = "0"
        Me.txtQtyCargo5.Location = New System.Drawing.Point(422, 420)
        Me.txtQtyCargo5.Name = "txtQtyCargo5"
        Me.txtQtyCargo5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo5.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo5.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo5.Size = New System.Drawing.Size(57, 22)
        Me.txtQtyCargo5.TabIndex = 26
        Me.txtQtyCargo5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtItemCargo5
        '
        Me.txtItemCargo5.Location = New System.Drawing.Point(20, 420)
        Me.txtItemCargo5.Name = "txtItemCargo5"
        Me.txtItemCargo5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo5.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo5.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo5.Size = New System.Drawing.Size(396, 22)
        Me.txtItemCargo5.TabIndex = 25
        Me.txtItemCargo5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtHargaCargo4
        '
        Me.txtHargaCargo4.EditValue = "0"
        Me.txtHargaCargo4.Location = New System.Drawing.Point(485, 395)
        Me.txtHargaCargo4.Name = "txtHargaCargo4"
        Me.txtHargaCargo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo4.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo4.Size = New System.Drawing.Size(87, 22)
        Me.txtHargaCargo4.TabIndex = 23
        Me.txtHargaCargo4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtQtyCargo4
        '
        Me.txtQtyCargo4.EditValue = "0"
        Me.txtQtyCargo4.Location = New System.Drawing.Point(422, 395)
        Me.txtQtyCargo4.Name = "txtQtyCargo4"
        Me.txtQtyCargo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo4.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo4.Size = New System.Drawing.Size(57, 22)
        Me.txtQtyCargo4.TabIndex = 22
        Me.txtQtyCargo4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtItemCargo4
        '
        Me.txtItemCargo4.Location = New System.Drawing.Point(20, 395)
        Me.txtItemCargo4.Name = "txtItemCargo4"
        Me.txtItemCargo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo4.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo4.Size = New System.Drawing.Size(396, 22)
        Me.txtItemCargo4.TabIndex = 21
        Me.txtItemCargo4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtHargaCargo3
        '
        Me.txtHargaCargo3.EditValue = "0"
        Me.txtHargaCargo3.Location = New System.Drawing.Point(485, 370)
        Me.txtHargaCargo3.Name = "txtHargaCargo3"
        Me.txtHargaCargo3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo3.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo3.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo3.Size = New System.Drawing.Size(87, 22)
        Me.txtHargaCargo3.TabIndex = 19
        Me.txtHargaCargo3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtQtyCargo3
        '
        Me.txtQtyCargo3.EditValue = "0"
        Me.txtQtyCargo3.Location = New System.Drawing.Point(422, 370)
        Me.txtQtyCargo3.Name = "txtQtyCargo3"
        Me.txtQtyCargo3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo3.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo3.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo3.Size = New System.Drawing.Size(57, 22)
        Me.txtQtyCargo3.TabIndex = 18
        Me.txtQtyCargo3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtItemCargo3
        '
        Me.txtItemCargo3.Location = New System.Drawing.Point(20, 370)
        Me.txtItemCargo3.Name = "txtItemCargo3"
        Me.txtItemCargo3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo3.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo3.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo3.Size = New System.Drawing.Size(396, 22)
        Me.txtItemCargo3.TabIndex = 17
        Me.txtItemCargo3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(485, 302)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl13.TabIndex = 183
        Me.LabelControl13.Text = "Harga Item"
        '
        'txtAlasanHilang
        '
        Me.txtAlasanHilang.Location = New System.Drawing.Point(133, 562)
        Me.txtAlasanHilang.Name = "txtAlasanHilang"
        Me.txtAlasanHilang.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAlasanHilang.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAlasanHilang.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAlasanHilang.Properties.Appearance.Options.UseBackColor = True
        Me.txtAlasanHilang.Properties.Appearance.Options.UseFont = True
        Me.txtAlasanHilang.Properties.Appearance.Options.UseForeColor = True
        Me.txtAlasanHilang.Size = New System.Drawing.Size(552, 22)
        Me.txtAlasanHilang.TabIndex = 37
        Me.txtAlasanHilang.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'lblAlasanHilang
        '
        Me.lblAlasanHilang.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlasanHilang.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblAlasanHilang.Location = New System.Drawing.Point(24, 564)
        Me.lblAlasanHilang.Name = "lblAlasanHilang"
        Me.lblAlasanHilang.Size = New System.Drawing.Size(82, 14)
        Me.lblAlasanHilang.TabIndex = 182
        Me.lblAlasanHilang.Text = "Alasan Hilang"
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.Image = My.Resources.Resources.Actions_document_open_icon
        Me.btnUpdate.Location = New System.Drawing.Point(378, 647)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(145, 39)
        Me.btnUpdate.TabIndex = 40
        Me.btnUpdate.Text = "Update Cargo"
        '
        'txtKodeServer
        '
        Me.txtKodeServer.Location = New System.Drawing.Point(133, 590)
        Me.txtKodeServer.Name = "txtKodeServer"
        Me.txtKodeServer.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKodeServer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeServer.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeServer.Properties.Appearance.Options.UseBackColor = True
        Me.txtKodeServer.Properties.Appearance.Options.UseFont = True
        Me.txtKodeServer.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeServer.Properties.UseSystemPasswordChar = True
        Me.txtKodeServer.Size = New System.Drawing.Size(552, 22)
        Me.txtKodeServer.TabIndex = 38
        Me.txtKodeServer.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(24, 592)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl12.TabIndex = 180
        Me.LabelControl12.Text = "Kode Server"
        '
        'btnSimpanCargo
        '
        Me.btnSimpanCargo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSimpanCargo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanCargo.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanCargo.Appearance.Options.UseFont = True
        Me.btnSimpanCargo.Appearance.Options.UseForeColor = True
        Me.btnSimpanCargo.Image = My.Resources.Resources.Actions_document_open_icon
        Me.btnSimpanCargo.Location = New System.Drawing.Point(227, 647)
        Me.btnSimpanCargo.Name = "btnSimpanCargo"
        Me.btnSimpanCargo.Size = New System.Drawing.Size(145, 39)
        Me.btnSimpanCargo.TabIndex = 39
        Me.btnSimpanCargo.Text = "Simpan Cargo"
        '
        'txtHargaCargo2
        '
        Me.txtHargaCargo2.EditValue = "0"
        Me.txtHargaCargo2.Location = New System.Drawing.Point(485, 345)
        Me.txtHargaCargo2.Name = "txtHargaCargo2"
        Me.txtHargaCargo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo2.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo2.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo2.Size = New System.Drawing.Size(87, 22)
        Me.txtHargaCargo2.TabIndex = 15
        Me.txtHargaCargo2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtQtyCargo2
        '
        Me.txtQtyCargo2.EditValue = "0"
        Me.txtQtyCargo2.Location = New System.Drawing.Point(422, 345)
        Me.txtQtyCargo2.Name = "txtQtyCargo2"
        Me.txtQtyCargo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo2.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo2.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo2.Size = New System.Drawing.Size(57, 22)
        Me.txtQtyCargo2.TabIndex = 14
        Me.txtQtyCargo2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl34.Location = New System.Drawing.Point(422, 302)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(22, 14)
        Me.LabelControl34.TabIndex = 173
        Me.LabelControl34.Text = "Qty"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl33.Location = New System.Drawing.Point(20, 302)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(106, 14)
        Me.LabelControl33.TabIndex = 172
        Me.LabelControl33.Text = "Nama Item Cargo"
        '
        'txtItemCargo2
        '
        Me.txtItemCargo2.Location = New System.Drawing.Point(20, 345)
        Me.txtItemCargo2.Name = "txtItemCargo2"
        Me.txtItemCargo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo2.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo2.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo2.Size = New System.Drawing.Size(396, 22)
        Me.txtItemCargo2.TabIndex = 13
        Me.txtItemCargo2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.dtDateDepart)
        Me.GroupControl2.Controls.Add(Me.cmbTimeDepart)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.cmbDepart)
        Me.GroupControl2.Controls.Add(Me.LabelControl56)
        Me.GroupControl2.Location = New System.Drawing.Point(20, 193)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(665, 96)
        Me.GroupControl2.TabIndex = 171
        Me.GroupControl2.Text = "Depart Info & Payment"
        '
        'dtDateDepart
        '
        Me.dtDateDepart.EditValue = Nothing
        Me.dtDateDepart.Location = New System.Drawing.Point(127, 52)
        Me.dtDateDepart.Name = "dtDateDepart"
        Me.dtDateDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepart.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepart.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepart.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepart.Size = New System.Drawing.Size(198, 22)
        Me.dtDateDepart.TabIndex = 7
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Location = New System.Drawing.Point(444, 53)
        Me.cmbTimeDepart.Name = "cmbTimeDepart"
        Me.cmbTimeDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepart.Size = New System.Drawing.Size(198, 22)
        Me.cmbTimeDepart.TabIndex = 8
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl14.Location = New System.Drawing.Point(348, 57)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl14.TabIndex = 16
        Me.LabelControl14.Text = "Time Depart"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(18, 56)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl16.TabIndex = 14
        Me.LabelControl16.Text = "Date"
        '
        'cmbDepart
        '
        Me.cmbDepart.Location = New System.Drawing.Point(127, 25)
        Me.cmbDepart.Name = "cmbDepart"
        Me.cmbDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepart.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepart.Size = New System.Drawing.Size(515, 22)
        Me.cmbDepart.TabIndex = 6
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl56.Location = New System.Drawing.Point(18, 28)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl56.TabIndex = 10
        Me.LabelControl56.Text = "Departure"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.CkOtomatis)
        Me.GroupControl1.Controls.Add(Me.lblTicketHilang)
        Me.GroupControl1.Controls.Add(Me.txtTicketNumber_Belakang)
        Me.GroupControl1.Controls.Add(Me.PictureEdit2)
        Me.GroupControl1.Controls.Add(Me.cmbAgent)
        Me.GroupControl1.Controls.Add(Me.txtPenerima)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtPengirim)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.txtHPBooked)
        Me.GroupControl1.Controls.Add(Me.LabelControl54)
        Me.GroupControl1.Controls.Add(Me.lblResi)
        Me.GroupControl1.Controls.Add(Me.txtTicketNumber_Depan)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Location = New System.Drawing.Point(20, 66)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(665, 121)
        Me.GroupControl1.TabIndex = 170
        Me.GroupControl1.Text = "Trip Detail"
        '
        'CkOtomatis
        '
        Me.CkOtomatis.AutoSize = True
        Me.CkOtomatis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkOtomatis.ForeColor = System.Drawing.Color.Navy
        Me.CkOtomatis.Location = New System.Drawing.Point(331, 37)
        Me.CkOtomatis.Name = "CkOtomatis"
        Me.CkOtomatis.Size = New System.Drawing.Size(78, 17)
        Me.CkOtomatis.TabIndex = 40
        Me.CkOtomatis.Text = "Otomatis"
        Me.CkOtomatis.UseVisualStyleBackColor = True
        Me.CkOtomatis.Visible = False
        '
        'lblTicketHilang
        '
        Me.lblTicketHilang.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTicketHilang.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblTicketHilang.Location = New System.Drawing.Point(275, 22)
        Me.lblTicketHilang.Name = "lblTicketHilang"
        Me.lblTicketHilang.Size = New System.Drawing.Size(50, 11)
        Me.lblTicketHilang.TabIndex = 39
        Me.lblTicketHilang.Text = "Tiket Hilang"
        '
        'txtTicketNumber_Belakang
        '
        Me.txtTicketNumber_Belakang.EditValue = ""
        Me.txtTicketNumber_Belakang.Location = New System.Drawing.Point(150, 34)
        Me.txtTicketNumber_Belakang.Name = "txtTicketNumber_Belakang"
        Me.txtTicketNumber_Belakang.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicketNumber_Belakang.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTicketNumber_Belakang.Properties.Appearance.Options.UseFont = True
        Me.txtTicketNumber_Belakang.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicketNumber_Belakang.Size = New System.Drawing.Size(175, 22)
        Me.txtTicketNumber_Belakang.TabIndex = 1
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit2.Location = New System.Drawing.Point(113, 38)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit2.Size = New System.Drawing.Size(13, 13)
        Me.PictureEdit2.TabIndex = 39
        '
        'cmbAgent
        '
        Me.cmbAgent.EditValue = "Direct Passenger"
        Me.cmbAgent.Location = New System.Drawing.Point(127, 60)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.ReadOnly = True
        Me.cmbAgent.Size = New System.Drawing.Size(198, 22)
        Me.cmbAgent.TabIndex = 2
        Me.cmbAgent.ToolTip = "Klik untuk memilih Agent"
        Me.cmbAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtPenerima
        '
        Me.txtPenerima.Location = New System.Drawing.Point(127, 88)
        Me.txtPenerima.Name = "txtPenerima"
        Me.txtPenerima.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPenerima.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPenerima.Properties.Appearance.Options.UseFont = True
        Me.txtPenerima.Properties.Appearance.Options.UseForeColor = True
        Me.txtPenerima.Size = New System.Drawing.Size(198, 22)
        Me.txtPenerima.TabIndex = 4
        Me.txtPenerima.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(22, 92)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl7.TabIndex = 27
        Me.LabelControl7.Text = "Penerima"
        '
        'txtPengirim
        '
        Me.txtPengirim.Location = New System.Drawing.Point(445, 88)
        Me.txtPengirim.Name = "txtPengirim"
        Me.txtPengirim.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPengirim.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPengirim.Properties.Appearance.Options.UseFont = True
        Me.txtPengirim.Properties.Appearance.Options.UseForeColor = True
        Me.txtPengirim.Size = New System.Drawing.Size(199, 22)
        Me.txtPengirim.TabIndex = 5
        Me.txtPengirim.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(348, 92)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(53, 14)
        Me.LabelControl8.TabIndex = 26
        Me.LabelControl8.Text = "Pengirim"
        '
        'txtHPBooked
        '
        Me.txtHPBooked.Location = New System.Drawing.Point(445, 56)
        Me.txtHPBooked.Name = "txtHPBooked"
        Me.txtHPBooked.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHPBooked.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHPBooked.Properties.Appearance.Options.UseFont = True
        Me.txtHPBooked.Properties.Appearance.Options.UseForeColor = True
        Me.txtHPBooked.Size = New System.Drawing.Size(199, 22)
        Me.txtHPBooked.TabIndex = 3
        Me.txtHPBooked.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl54.Location = New System.Drawing.Point(348, 60)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl54.TabIndex = 23
        Me.LabelControl54.Text = "Phone (HP)"
        '
        'lblResi
        '
        Me.lblResi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResi.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblResi.Location = New System.Drawing.Point(23, 38)
        Me.lblResi.Name = "lblResi"
        Me.lblResi.Size = New System.Drawing.Size(87, 14)
        Me.lblResi.TabIndex = 10
        Me.lblResi.Text = "Tikcet Number"
        '
        'txtTicketNumber_Depan
        '
        Me.txtTicketNumber_Depan.EditValue = "SC"
        Me.txtTicketNumber_Depan.Location = New System.Drawing.Point(127, 34)
        Me.txtTicketNumber_Depan.Name = "txtTicketNumber_Depan"
        Me.txtTicketNumber_Depan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicketNumber_Depan.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTicketNumber_Depan.Properties.Appearance.Options.UseFont = True
        Me.txtTicketNumber_Depan.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicketNumber_Depan.Properties.ReadOnly = True
        Me.txtTicketNumber_Depan.Size = New System.Drawing.Size(26, 22)
        Me.txtTicketNumber_Depan.TabIndex = 2
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(23, 64)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "Agent"
        '
        'txtSubTotal1
        '
        Me.txtSubTotal1.EditValue = "0"
        Me.txtSubTotal1.Location = New System.Drawing.Point(578, 321)
        Me.txtSubTotal1.Name = "txtSubTotal1"
        Me.txtSubTotal1.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubTotal1.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal1.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal1.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal1.Properties.ReadOnly = True
        Me.txtSubTotal1.Size = New System.Drawing.Size(107, 22)
        Me.txtSubTotal1.TabIndex = 12
        Me.txtSubTotal1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtSubTotal6
        '
        Me.txtSubTotal6.EditValue = "0"
        Me.txtSubTotal6.Location = New System.Drawing.Point(578, 446)
        Me.txtSubTotal6.Name = "txtSubTotal6"
        Me.txtSubTotal6.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubTotal6.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal6.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal6.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal6.Properties.ReadOnly = True
        Me.txtSubTotal6.Size = New System.Drawing.Size(107, 22)
        Me.txtSubTotal6.TabIndex = 32
        Me.txtSubTotal6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtSubTotal5
        '
        Me.txtSubTotal5.EditValue = "0"
        Me.txtSubTotal5.Location = New System.Drawing.Point(578, 421)
        Me.txtSubTotal5.Name = "txtSubTotal5"
        Me.txtSubTotal5.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubTotal5.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal5.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal5.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal5.Properties.ReadOnly = True
        Me.txtSubTotal5.Size = New System.Drawing.Size(107, 22)
        Me.txtSubTotal5.TabIndex = 28
        Me.txtSubTotal5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtSubTotal4
        '
        Me.txtSubTotal4.EditValue = "0"
        Me.txtSubTotal4.Location = New System.Drawing.Point(578, 396)
        Me.txtSubTotal4.Name = "txtSubTotal4"
        Me.txtSubTotal4.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubTotal4.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal4.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal4.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal4.Properties.ReadOnly = True
        Me.txtSubTotal4.Size = New System.Drawing.Size(107, 22)
        Me.txtSubTotal4.TabIndex = 24
        Me.txtSubTotal4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtSubTotal3
        '
        Me.txtSubTotal3.EditValue = "0"
        Me.txtSubTotal3.Location = New System.Drawing.Point(578, 371)
        Me.txtSubTotal3.Name = "txtSubTotal3"
        Me.txtSubTotal3.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubTotal3.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal3.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal3.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal3.Properties.ReadOnly = True
        Me.txtSubTotal3.Size = New System.Drawing.Size(107, 22)
        Me.txtSubTotal3.TabIndex = 20
        Me.txtSubTotal3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(578, 303)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(59, 14)
        Me.LabelControl10.TabIndex = 207
        Me.LabelControl10.Text = "Sub Total"
        '
        'txtSubTotal2
        '
        Me.txtSubTotal2.EditValue = "0"
        Me.txtSubTotal2.Location = New System.Drawing.Point(578, 346)
        Me.txtSubTotal2.Name = "txtSubTotal2"
        Me.txtSubTotal2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSubTotal2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTotal2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSubTotal2.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal2.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal2.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal2.Properties.ReadOnly = True
        Me.txtSubTotal2.Size = New System.Drawing.Size(107, 22)
        Me.txtSubTotal2.TabIndex = 16
        Me.txtSubTotal2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Location = New System.Drawing.Point(501, 478)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl17.TabIndex = 213
        Me.LabelControl17.Text = "Grand Total"
        '
        'frmCargoOnly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 717)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.txtSubTotal1)
        Me.Controls.Add(Me.txtSubTotal6)
        Me.Controls.Add(Me.txtSubTotal5)
        Me.Controls.Add(Me.txtSubTotal4)
        Me.Controls.Add(Me.txtSubTotal3)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtSubTotal2)
        Me.Controls.Add(Me.txtRemark)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.cmbPaymentType)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtTotalQty)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtTotalHarga)
        Me.Controls.Add(Me.txtHargaCargo1)
        Me.Controls.Add(Me.txtQtyCargo1)
        Me.Controls.Add(Me.txtItemCargo1)
        Me.Controls.Add(Me.txtHargaCargo6)
        Me.Controls.Add(Me.txtQtyCargo6)
        Me.Controls.Add(Me.txtItemCargo6)
        Me.Controls.Add(Me.txtHargaCargo5)
        Me.Controls.Add(Me.txtQtyCargo5)
        Me.Controls.Add(Me.txtItemCargo5)
        Me.Controls.Add(Me.txtHargaCargo4)
        Me.Controls.Add(Me.txtQtyCargo4)
        Me.Controls.Add(Me.txtItemCargo4)
        Me.Controls.Add(Me.txtHargaCargo3)
        Me.Controls.Add(Me.txtQtyCargo3)
        Me.Controls.Add(Me.txtItemCargo3)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtAlasanHilang)
        Me.Controls.Add(Me.lblAlasanHilang)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.txtKodeServer)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.btnSimpanCargo)
        Me.Controls.Add(Me.txtHargaCargo2)
        Me.Controls.Add(Me.txtQtyCargo2)
        Me.Controls.Add(Me.LabelControl34)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.txtItemCargo2)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnCetakForm)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtBookedBy)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.dtBookingDate)
        Me.Controls.Add(Me.LabelControl3)
        Me.Name = "frmCargoOnly"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "D'Camel Fast Ferry | Cargo Only"
        CType(Me.dtBookingDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBookingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBookedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHarga.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlasanHilang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dtDateDepart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtTicketNumber_Belakang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPenerima.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPengirim.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHPBooked.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketNumber_Depan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
