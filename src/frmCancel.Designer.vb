<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCancel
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
        Me.txtBookingDate = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomerTiket = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDepart = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahDP = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPaymentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNominal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSimpanCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.txtHargaExtraCharge = New DevExpress.XtraEditors.TextEdit()
        Me.txtPickup = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBankDP = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtKodeServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl53 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBookingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomerTiket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahDP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaExtraCharge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPickup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBankDP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.Actions_user_group_delete_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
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
        Me.LabelControl2.Location = New System.Drawing.Point(50, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(502, 14)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Halaman ini digunakan untuk proses cancel booking, baik dari transaksi Booking ata" & _
    "u Chekcin"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(50, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 17)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Cancel Booking"
        '
        'txtBookingDate
        '
        Me.txtBookingDate.Location = New System.Drawing.Point(128, 77)
        Me.txtBookingDate.Name = "txtBookingDate"
        Me.txtBookingDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtBookingDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBookingDate.Properties.Appearance.Options.UseFont = True
        Me.txtBookingDate.Properties.Appearance.Options.UseForeColor = True
        Me.txtBookingDate.Properties.ReadOnly = True
        Me.txtBookingDate.Size = New System.Drawing.Size(160, 22)
        Me.txtBookingDate.TabIndex = 1
        Me.txtBookingDate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl45
        '
        Me.LabelControl45.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl45.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl45.Location = New System.Drawing.Point(18, 81)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl45.TabIndex = 44
        Me.LabelControl45.Text = "Booking Date"
        '
        'txtNomerTiket
        '
        Me.txtNomerTiket.Location = New System.Drawing.Point(393, 77)
        Me.txtNomerTiket.Name = "txtNomerTiket"
        Me.txtNomerTiket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNomerTiket.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNomerTiket.Properties.Appearance.Options.UseFont = True
        Me.txtNomerTiket.Properties.Appearance.Options.UseForeColor = True
        Me.txtNomerTiket.Properties.ReadOnly = True
        Me.txtNomerTiket.Size = New System.Drawing.Size(181, 22)
        Me.txtNomerTiket.TabIndex = 2
        Me.txtNomerTiket.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(304, 81)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl3.TabIndex = 46
        Me.LabelControl3.Text = "Nomer Tiket"
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(393, 105)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTime.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTime.Properties.Appearance.Options.UseFont = True
        Me.txtTime.Properties.Appearance.Options.UseForeColor = True
        Me.txtTime.Properties.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(181, 22)
        Me.txtTime.TabIndex = 4
        Me.txtTime.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(304, 109)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl4.TabIndex = 50
        Me.LabelControl4.Text = "Time"
        '
        'txtDepart
        '
        Me.txtDepart.Location = New System.Drawing.Point(128, 105)
        Me.txtDepart.Name = "txtDepart"
        Me.txtDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDepart.Properties.Appearance.Options.UseFont = True
        Me.txtDepart.Properties.Appearance.Options.UseForeColor = True
        Me.txtDepart.Properties.ReadOnly = True
        Me.txtDepart.Size = New System.Drawing.Size(160, 22)
        Me.txtDepart.TabIndex = 3
        Me.txtDepart.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(18, 109)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 14)
        Me.LabelControl5.TabIndex = 48
        Me.LabelControl5.Text = "Depart"
        '
        'txtJumlahDP
        '
        Me.txtJumlahDP.Location = New System.Drawing.Point(393, 133)
        Me.txtJumlahDP.Name = "txtJumlahDP"
        Me.txtJumlahDP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtJumlahDP.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahDP.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahDP.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahDP.Properties.ReadOnly = True
        Me.txtJumlahDP.Size = New System.Drawing.Size(181, 22)
        Me.txtJumlahDP.TabIndex = 6
        Me.txtJumlahDP.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(304, 137)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(64, 14)
        Me.LabelControl6.TabIndex = 54
        Me.LabelControl6.Text = "Jumlah DP"
        '
        'txtAgent
        '
        Me.txtAgent.Location = New System.Drawing.Point(128, 133)
        Me.txtAgent.Name = "txtAgent"
        Me.txtAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAgent.Properties.Appearance.Options.UseFont = True
        Me.txtAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtAgent.Properties.ReadOnly = True
        Me.txtAgent.Size = New System.Drawing.Size(160, 22)
        Me.txtAgent.TabIndex = 5
        Me.txtAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(18, 137)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl7.TabIndex = 52
        Me.LabelControl7.Text = "Agent"
        '
        'cmbPaymentType
        '
        Me.cmbPaymentType.Location = New System.Drawing.Point(128, 210)
        Me.cmbPaymentType.Name = "cmbPaymentType"
        Me.cmbPaymentType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPaymentType.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPaymentType.Properties.Appearance.Options.UseFont = True
        Me.cmbPaymentType.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPaymentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaymentType.Size = New System.Drawing.Size(446, 22)
        Me.cmbPaymentType.TabIndex = 9
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl48.Location = New System.Drawing.Point(18, 213)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl48.TabIndex = 56
        Me.LabelControl48.Text = "Payment Type"
        '
        'txtNominal
        '
        Me.txtNominal.Location = New System.Drawing.Point(128, 238)
        Me.txtNominal.Name = "txtNominal"
        Me.txtNominal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNominal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominal.Properties.Appearance.Options.UseFont = True
        Me.txtNominal.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominal.Size = New System.Drawing.Size(446, 22)
        Me.txtNominal.TabIndex = 11
        Me.txtNominal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(18, 242)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(83, 14)
        Me.LabelControl8.TabIndex = 59
        Me.LabelControl8.Text = "Nominal (Rp.)"
        '
        'btnSimpanCancel
        '
        Me.btnSimpanCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanCancel.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanCancel.Appearance.Options.UseFont = True
        Me.btnSimpanCancel.Appearance.Options.UseForeColor = True
        Me.btnSimpanCancel.Image = My.Resources.Resources.Actions_user_group_delete_icon
        Me.btnSimpanCancel.Location = New System.Drawing.Point(217, 294)
        Me.btnSimpanCancel.Name = "btnSimpanCancel"
        Me.btnSimpanCancel.Size = New System.Drawing.Size(166, 52)
        Me.btnSimpanCancel.TabIndex = 12
        Me.btnSimpanCancel.Text = "Simpan Cancelation"
        '
        'txtHargaExtraCharge
        '
        Me.txtHargaExtraCharge.Location = New System.Drawing.Point(393, 160)
        Me.txtHargaExtraCharge.Name = "txtHargaExtraCharge"
        Me.txtHargaExtraCharge.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaExtraCharge.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaExtraCharge.Properties.Appearance.Options.UseFont = True
        Me.txtHargaExtraCharge.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaExtraCharge.Properties.ReadOnly = True
        Me.txtHargaExtraCharge.Size = New System.Drawing.Size(181, 22)
        Me.txtHargaExtraCharge.TabIndex = 8
        Me.txtHargaExtraCharge.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'txtPickup
        '
        Me.txtPickup.Location = New System.Drawing.Point(128, 160)
        Me.txtPickup.Name = "txtPickup"
        Me.txtPickup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPickup.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPickup.Properties.Appearance.Options.UseFont = True
        Me.txtPickup.Properties.Appearance.Options.UseForeColor = True
        Me.txtPickup.Properties.ReadOnly = True
        Me.txtPickup.Size = New System.Drawing.Size(160, 22)
        Me.txtPickup.TabIndex = 7
        Me.txtPickup.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(18, 164)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(97, 14)
        Me.LabelControl10.TabIndex = 63
        Me.LabelControl10.Text = "Pickup Location"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(304, 164)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(79, 14)
        Me.LabelControl9.TabIndex = 64
        Me.LabelControl9.Text = "Extra Charge"
        '
        'cmbBankDP
        '
        Me.cmbBankDP.Location = New System.Drawing.Point(512, 294)
        Me.cmbBankDP.Name = "cmbBankDP"
        Me.cmbBankDP.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBankDP.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBankDP.Properties.Appearance.Options.UseFont = True
        Me.cmbBankDP.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBankDP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBankDP.Properties.Items.AddRange(New Object() {"BCA", "BRI"})
        Me.cmbBankDP.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBankDP.Size = New System.Drawing.Size(62, 22)
        Me.cmbBankDP.TabIndex = 65
        Me.cmbBankDP.Visible = False
        '
        'txtKodeServer
        '
        Me.txtKodeServer.Location = New System.Drawing.Point(128, 266)
        Me.txtKodeServer.Name = "txtKodeServer"
        Me.txtKodeServer.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKodeServer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeServer.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeServer.Properties.Appearance.Options.UseBackColor = True
        Me.txtKodeServer.Properties.Appearance.Options.UseFont = True
        Me.txtKodeServer.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeServer.Properties.UseSystemPasswordChar = True
        Me.txtKodeServer.Size = New System.Drawing.Size(446, 22)
        Me.txtKodeServer.TabIndex = 67
        Me.txtKodeServer.ToolTipIconType = DevExpress.Utils.ToolTipIconType.[Error]
        '
        'LabelControl53
        '
        Me.LabelControl53.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl53.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl53.Location = New System.Drawing.Point(18, 270)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl53.TabIndex = 66
        Me.LabelControl53.Text = "Kode Server"
        '
        'frmCancel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 358)
        Me.Controls.Add(Me.txtKodeServer)
        Me.Controls.Add(Me.LabelControl53)
        Me.Controls.Add(Me.cmbBankDP)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtHargaExtraCharge)
        Me.Controls.Add(Me.txtPickup)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.btnSimpanCancel)
        Me.Controls.Add(Me.txtNominal)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cmbPaymentType)
        Me.Controls.Add(Me.LabelControl48)
        Me.Controls.Add(Me.txtJumlahDP)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtAgent)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtDepart)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtNomerTiket)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtBookingDate)
        Me.Controls.Add(Me.LabelControl45)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.KeyPreview = True
        Me.Name = "frmCancel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Cancel Booking"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBookingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomerTiket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahDP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaExtraCharge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPickup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBankDP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBookingDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNomerTiket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahDP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPaymentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNominal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSimpanCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtHargaExtraCharge As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPickup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBankDP As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtKodeServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
End Class
