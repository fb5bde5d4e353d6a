<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransaksiCharter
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
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtJumlahPax = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemark = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalBayar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPaymentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepart = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl56 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDestination = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cmbBoatBrangkat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cmbAgent = New DevExpress.XtraEditors.TextEdit()
        Me.txtBookedBy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl54 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTicketNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSimpanCargo = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbBank = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtJumlahPax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDestination.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cmbBoatBrangkat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBookedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 13
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(50, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(417, 14)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Halaman ini digunakan untuk menginputkan transaksi Boat yang di Chartered"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(50, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(176, 17)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Transaksi Boat Chartered"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.cmbBank)
        Me.GroupControl2.Controls.Add(Me.txtJumlahPax)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.cmbTimeDepart)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.txtRemark)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.txtKodeServer)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.txtTotalBayar)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.cmbPaymentType)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.dtDateDepart)
        Me.GroupControl2.Controls.Add(Me.LabelControl16)
        Me.GroupControl2.Controls.Add(Me.cmbDepart)
        Me.GroupControl2.Controls.Add(Me.LabelControl56)
        Me.GroupControl2.Controls.Add(Me.txtDestination)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 162)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(665, 224)
        Me.GroupControl2.TabIndex = 24
        Me.GroupControl2.Text = "Depart Info and  Payment"
        '
        'txtJumlahPax
        '
        Me.txtJumlahPax.Location = New System.Drawing.Point(127, 99)
        Me.txtJumlahPax.Name = "txtJumlahPax"
        Me.txtJumlahPax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahPax.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahPax.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahPax.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahPax.Size = New System.Drawing.Size(198, 22)
        Me.txtJumlahPax.TabIndex = 8
        Me.txtJumlahPax.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(18, 103)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl6.TabIndex = 64
        Me.LabelControl6.Text = "Jumlah Pax"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl8.Location = New System.Drawing.Point(342, 56)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(71, 14)
        Me.LabelControl8.TabIndex = 62
        Me.LabelControl8.Text = "Destination"
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Location = New System.Drawing.Point(444, 25)
        Me.cmbTimeDepart.Name = "cmbTimeDepart"
        Me.cmbTimeDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepart.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbTimeDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepart.Size = New System.Drawing.Size(198, 22)
        Me.cmbTimeDepart.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(341, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl3.TabIndex = 60
        Me.LabelControl3.Text = "Time"
        '
        'txtRemark
        '
        Me.txtRemark.Location = New System.Drawing.Point(127, 162)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtRemark.Properties.Appearance.Options.UseFont = True
        Me.txtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.txtRemark.Size = New System.Drawing.Size(515, 22)
        Me.txtRemark.TabIndex = 11
        Me.txtRemark.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(18, 166)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(47, 14)
        Me.LabelControl11.TabIndex = 58
        Me.LabelControl11.Text = "Remark"
        '
        'txtKodeServer
        '
        Me.txtKodeServer.Location = New System.Drawing.Point(127, 188)
        Me.txtKodeServer.Name = "txtKodeServer"
        Me.txtKodeServer.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKodeServer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeServer.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeServer.Properties.Appearance.Options.UseBackColor = True
        Me.txtKodeServer.Properties.Appearance.Options.UseFont = True
        Me.txtKodeServer.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeServer.Properties.UseSystemPasswordChar = True
        Me.txtKodeServer.Size = New System.Drawing.Size(516, 22)
        Me.txtKodeServer.TabIndex = 12
        Me.txtKodeServer.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(18, 192)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl12.TabIndex = 55
        Me.LabelControl12.Text = "Kode Server"
        '
        'txtTotalBayar
        '
        Me.txtTotalBayar.Location = New System.Drawing.Point(127, 137)
        Me.txtTotalBayar.Name = "txtTotalBayar"
        Me.txtTotalBayar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalBayar.Properties.Appearance.Options.UseFont = True
        Me.txtTotalBayar.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalBayar.Size = New System.Drawing.Size(515, 22)
        Me.txtTotalBayar.TabIndex = 10
        Me.txtTotalBayar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(18, 141)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl10.TabIndex = 50
        Me.LabelControl10.Text = "Total Bayar"
        '
        'cmbPaymentType
        '
        Me.cmbPaymentType.Location = New System.Drawing.Point(446, 99)
        Me.cmbPaymentType.Name = "cmbPaymentType"
        Me.cmbPaymentType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPaymentType.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPaymentType.Properties.Appearance.Options.UseFont = True
        Me.cmbPaymentType.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPaymentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaymentType.Properties.Items.AddRange(New Object() {"Cash", "Transfer", "Account", "Saldo"})
        Me.cmbPaymentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbPaymentType.Size = New System.Drawing.Size(142, 22)
        Me.cmbPaymentType.TabIndex = 9
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(342, 103)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl9.TabIndex = 45
        Me.LabelControl9.Text = "Payment Type"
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
        Me.dtDateDepart.TabIndex = 6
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
        Me.cmbDepart.Size = New System.Drawing.Size(198, 22)
        Me.cmbDepart.TabIndex = 4
        '
        'LabelControl56
        '
        Me.LabelControl56.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl56.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl56.Location = New System.Drawing.Point(18, 28)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl56.TabIndex = 10
        Me.LabelControl56.Text = "Departure From"
        '
        'txtDestination
        '
        Me.txtDestination.Location = New System.Drawing.Point(444, 53)
        Me.txtDestination.Name = "txtDestination"
        Me.txtDestination.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDestination.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDestination.Properties.Appearance.Options.UseFont = True
        Me.txtDestination.Properties.Appearance.Options.UseForeColor = True
        Me.txtDestination.Size = New System.Drawing.Size(198, 22)
        Me.txtDestination.TabIndex = 7
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.cmbBoatBrangkat)
        Me.GroupControl1.Controls.Add(Me.cmbAgent)
        Me.GroupControl1.Controls.Add(Me.txtBookedBy)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl54)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txtTicketNumber)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 63)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(665, 93)
        Me.GroupControl1.TabIndex = 23
        Me.GroupControl1.Text = "Trip Detail"
        '
        'cmbBoatBrangkat
        '
        Me.cmbBoatBrangkat.Location = New System.Drawing.Point(446, 35)
        Me.cmbBoatBrangkat.Name = "cmbBoatBrangkat"
        Me.cmbBoatBrangkat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbBoatBrangkat.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBoatBrangkat.Properties.Appearance.Options.UseFont = True
        Me.cmbBoatBrangkat.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBoatBrangkat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBoatBrangkat.Properties.Items.AddRange(New Object() {"TalviVia Max", "TalviVia Legend"})
        Me.cmbBoatBrangkat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBoatBrangkat.Size = New System.Drawing.Size(196, 22)
        Me.cmbBoatBrangkat.TabIndex = 1
        '
        'cmbAgent
        '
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
        'txtBookedBy
        '
        Me.txtBookedBy.Location = New System.Drawing.Point(446, 60)
        Me.txtBookedBy.Name = "txtBookedBy"
        Me.txtBookedBy.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtBookedBy.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBookedBy.Properties.Appearance.Options.UseFont = True
        Me.txtBookedBy.Properties.Appearance.Options.UseForeColor = True
        Me.txtBookedBy.Size = New System.Drawing.Size(196, 22)
        Me.txtBookedBy.TabIndex = 3
        Me.txtBookedBy.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(342, 64)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl7.TabIndex = 27
        Me.LabelControl7.Text = "Booked By"
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl54.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl54.Location = New System.Drawing.Point(341, 38)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(96, 14)
        Me.LabelControl54.TabIndex = 23
        Me.LabelControl54.Text = "Boat Berangkat"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(23, 38)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Tikcet Number"
        '
        'txtTicketNumber
        '
        Me.txtTicketNumber.EditValue = "OTOMATIS OLEH SISTEM"
        Me.txtTicketNumber.Location = New System.Drawing.Point(127, 34)
        Me.txtTicketNumber.Name = "txtTicketNumber"
        Me.txtTicketNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTicketNumber.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTicketNumber.Properties.Appearance.Options.UseFont = True
        Me.txtTicketNumber.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicketNumber.Properties.ReadOnly = True
        Me.txtTicketNumber.Size = New System.Drawing.Size(198, 22)
        Me.txtTicketNumber.TabIndex = 2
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
        'btnSimpanCargo
        '
        Me.btnSimpanCargo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSimpanCargo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanCargo.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanCargo.Appearance.Options.UseFont = True
        Me.btnSimpanCargo.Appearance.Options.UseForeColor = True
        Me.btnSimpanCargo.Image = My.Resources.Resources.Actions_document_open_icon
        Me.btnSimpanCargo.Location = New System.Drawing.Point(258, 392)
        Me.btnSimpanCargo.Name = "btnSimpanCargo"
        Me.btnSimpanCargo.Size = New System.Drawing.Size(145, 39)
        Me.btnSimpanCargo.TabIndex = 54
        Me.btnSimpanCargo.Text = "Simpan Transaksi"
        '
        'cmbBank
        '
        Me.cmbBank.Enabled = False
        Me.cmbBank.Location = New System.Drawing.Point(594, 99)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbBank.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Properties.Items.AddRange(New Object() {"BCA", "BRI"})
        Me.cmbBank.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBank.Size = New System.Drawing.Size(48, 22)
        Me.cmbBank.TabIndex = 28
        '
        'frmTransaksiCharter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 443)
        Me.Controls.Add(Me.btnSimpanCargo)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmTransaksiCharter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Transaksi Chartered"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtJumlahPax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDestination.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cmbBoatBrangkat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBookedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTicketNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKodeServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalBayar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPaymentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBookedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTicketNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSimpanCargo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbBoatBrangkat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cmbTimeDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahPax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDestination As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbBank As DevExpress.XtraEditors.ComboBoxEdit

End Class
