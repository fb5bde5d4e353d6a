<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBayarPiutangsatuan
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
        Me.txtPassengerName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrintDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblPrintBy = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCetakInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBayar = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahdiBayarkan = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahAccount = New DevExpress.XtraEditors.TextEdit()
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
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepart = New DevExpress.XtraEditors.TextEdit()
        Me.cmbBank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaran = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.txtPassengerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPrintDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahdiBayarkan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPassengerName
        '
        Me.txtPassengerName.Location = New System.Drawing.Point(169, 160)
        Me.txtPassengerName.Name = "txtPassengerName"
        Me.txtPassengerName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPassengerName.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPassengerName.Properties.Appearance.Options.UseFont = True
        Me.txtPassengerName.Properties.Appearance.Options.UseForeColor = True
        Me.txtPassengerName.Properties.ReadOnly = True
        Me.txtPassengerName.Size = New System.Drawing.Size(291, 22)
        Me.txtPassengerName.TabIndex = 110
        Me.txtPassengerName.ToolTip = "Klik untuk memilih Agent"
        Me.txtPassengerName.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(28, 163)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(99, 14)
        Me.LabelControl12.TabIndex = 109
        Me.LabelControl12.Text = "Passenger Name"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(27, 190)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(433, 14)
        Me.LabelControl11.TabIndex = 108
        Me.LabelControl11.Text = "______________________________________________________"
        '
        'lblPrintDate
        '
        Me.lblPrintDate.EditValue = Nothing
        Me.lblPrintDate.Location = New System.Drawing.Point(96, 460)
        Me.lblPrintDate.Name = "lblPrintDate"
        Me.lblPrintDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblPrintDate.Properties.Appearance.Options.UseFont = True
        Me.lblPrintDate.Properties.Appearance.Options.UseForeColor = True
        Me.lblPrintDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.lblPrintDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.lblPrintDate.Size = New System.Drawing.Size(123, 20)
        Me.lblPrintDate.TabIndex = 107
        Me.lblPrintDate.Visible = False
        '
        'lblPrintBy
        '
        Me.lblPrintBy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrintBy.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblPrintBy.Location = New System.Drawing.Point(96, 483)
        Me.lblPrintBy.Name = "lblPrintBy"
        Me.lblPrintBy.Size = New System.Drawing.Size(6, 13)
        Me.lblPrintBy.TabIndex = 106
        Me.lblPrintBy.Text = "X"
        Me.lblPrintBy.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl10.Location = New System.Drawing.Point(86, 483)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl10.TabIndex = 105
        Me.LabelControl10.Text = ":"
        Me.LabelControl10.Visible = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl9.Location = New System.Drawing.Point(86, 465)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(4, 13)
        Me.LabelControl9.TabIndex = 104
        Me.LabelControl9.Text = ":"
        Me.LabelControl9.Visible = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl8.Location = New System.Drawing.Point(29, 483)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl8.TabIndex = 103
        Me.LabelControl8.Text = "Print By"
        Me.LabelControl8.Visible = False
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl4.Location = New System.Drawing.Point(29, 465)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl4.TabIndex = 102
        Me.LabelControl4.Text = "Print Date "
        Me.LabelControl4.Visible = False
        '
        'btnCetakInvoice
        '
        Me.btnCetakInvoice.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakInvoice.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakInvoice.Appearance.Options.UseFont = True
        Me.btnCetakInvoice.Appearance.Options.UseForeColor = True
        Me.btnCetakInvoice.Image = My.Resources.Resources.switch_on_icon
        Me.btnCetakInvoice.Location = New System.Drawing.Point(239, 397)
        Me.btnCetakInvoice.Name = "btnCetakInvoice"
        Me.btnCetakInvoice.Size = New System.Drawing.Size(114, 38)
        Me.btnCetakInvoice.TabIndex = 99
        Me.btnCetakInvoice.Text = "Cetak Invoice"
        '
        'btnBayar
        '
        Me.btnBayar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBayar.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnBayar.Appearance.Options.UseFont = True
        Me.btnBayar.Appearance.Options.UseForeColor = True
        Me.btnBayar.Image = My.Resources.Resources.switch_on_icon
        Me.btnBayar.Location = New System.Drawing.Point(359, 397)
        Me.btnBayar.Name = "btnBayar"
        Me.btnBayar.Size = New System.Drawing.Size(101, 38)
        Me.btnBayar.TabIndex = 100
        Me.btnBayar.Text = "Bayar"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(28, 333)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl6.TabIndex = 101
        Me.LabelControl6.Text = "Jumlah Bayar (Rp.)"
        '
        'txtJumlahdiBayarkan
        '
        Me.txtJumlahdiBayarkan.EditValue = ""
        Me.txtJumlahdiBayarkan.Location = New System.Drawing.Point(169, 330)
        Me.txtJumlahdiBayarkan.Name = "txtJumlahdiBayarkan"
        Me.txtJumlahdiBayarkan.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahdiBayarkan.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahdiBayarkan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahdiBayarkan.Properties.Appearance.Options.UseBackColor = True
        Me.txtJumlahdiBayarkan.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahdiBayarkan.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahdiBayarkan.Size = New System.Drawing.Size(291, 22)
        Me.txtJumlahdiBayarkan.TabIndex = 98
        Me.txtJumlahdiBayarkan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl3.Location = New System.Drawing.Point(28, 277)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(98, 14)
        Me.LabelControl3.TabIndex = 97
        Me.LabelControl3.Text = "Jumlah Account"
        '
        'txtJumlahAccount
        '
        Me.txtJumlahAccount.EditValue = "250.000"
        Me.txtJumlahAccount.Location = New System.Drawing.Point(169, 274)
        Me.txtJumlahAccount.Name = "txtJumlahAccount"
        Me.txtJumlahAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahAccount.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtJumlahAccount.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahAccount.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahAccount.Properties.ReadOnly = True
        Me.txtJumlahAccount.Size = New System.Drawing.Size(291, 22)
        Me.txtJumlahAccount.TabIndex = 96
        Me.txtJumlahAccount.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(28, 249)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(86, 14)
        Me.LabelControl1.TabIndex = 95
        Me.LabelControl1.Text = "Nominal Bayar"
        '
        'txtNominalBayar
        '
        Me.txtNominalBayar.EditValue = "250.000"
        Me.txtNominalBayar.Location = New System.Drawing.Point(169, 246)
        Me.txtNominalBayar.Name = "txtNominalBayar"
        Me.txtNominalBayar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNominalBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalBayar.Properties.Appearance.Options.UseFont = True
        Me.txtNominalBayar.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalBayar.Properties.ReadOnly = True
        Me.txtNominalBayar.Size = New System.Drawing.Size(291, 22)
        Me.txtNominalBayar.TabIndex = 94
        Me.txtNominalBayar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'lblTotalKewajiban
        '
        Me.lblTotalKewajiban.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalKewajiban.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTotalKewajiban.Location = New System.Drawing.Point(28, 221)
        Me.lblTotalKewajiban.Name = "lblTotalKewajiban"
        Me.lblTotalKewajiban.Size = New System.Drawing.Size(115, 14)
        Me.lblTotalKewajiban.TabIndex = 93
        Me.lblTotalKewajiban.Text = "Nominal Kewajiban"
        '
        'txtTotalKewajiban
        '
        Me.txtTotalKewajiban.EditValue = "250.000"
        Me.txtTotalKewajiban.Location = New System.Drawing.Point(169, 218)
        Me.txtTotalKewajiban.Name = "txtTotalKewajiban"
        Me.txtTotalKewajiban.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTotalKewajiban.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseFont = True
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalKewajiban.Properties.ReadOnly = True
        Me.txtTotalKewajiban.Size = New System.Drawing.Size(291, 22)
        Me.txtTotalKewajiban.TabIndex = 92
        Me.txtTotalKewajiban.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Location = New System.Drawing.Point(169, 133)
        Me.cmbTimeDepart.Name = "cmbTimeDepart"
        Me.cmbTimeDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepart.Properties.ReadOnly = True
        Me.cmbTimeDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepart.Size = New System.Drawing.Size(291, 22)
        Me.cmbTimeDepart.TabIndex = 91
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(28, 136)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl20.TabIndex = 89
        Me.LabelControl20.Text = "Time Depart"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(28, 109)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 87
        Me.LabelControl19.Text = "Date"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(28, 81)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl15.TabIndex = 86
        Me.LabelControl15.Text = "Departure"
        '
        'cmbDepart
        '
        Me.cmbDepart.Location = New System.Drawing.Point(169, 77)
        Me.cmbDepart.Name = "cmbDepart"
        Me.cmbDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepart.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbDepart.Properties.ReadOnly = True
        Me.cmbDepart.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbDepart.Size = New System.Drawing.Size(291, 22)
        Me.cmbDepart.TabIndex = 88
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(169, 21)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.ReadOnly = True
        Me.cmbAgent.Size = New System.Drawing.Size(291, 22)
        Me.cmbAgent.TabIndex = 85
        Me.cmbAgent.ToolTip = "Klik untuk memilih Agent"
        Me.cmbAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'cmbTrip
        '
        Me.cmbTrip.Location = New System.Drawing.Point(169, 49)
        Me.cmbTrip.Name = "cmbTrip"
        Me.cmbTrip.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTrip.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTrip.Properties.Appearance.Options.UseFont = True
        Me.cmbTrip.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTrip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrip.Properties.Items.AddRange(New Object() {"Ticket Only (Stay)", "Ticket Only Return Today", "Snorkeling Trip", "One Day Trip", "Stay Well Package", "Nusa Penida Twin Islands", "Nusa Penida West Trip", "Nusa Ceningan Trip"})
        Me.cmbTrip.Properties.ReadOnly = True
        Me.cmbTrip.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTrip.Size = New System.Drawing.Size(291, 22)
        Me.cmbTrip.TabIndex = 82
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(28, 24)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 83
        Me.LabelControl5.Text = "Agent"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(28, 53)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(52, 14)
        Me.LabelControl7.TabIndex = 84
        Me.LabelControl7.Text = "Tipe Trip"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(17, 20)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 81
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(55, 38)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(404, 13)
        Me.LabelControl2.TabIndex = 80
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk menerima pembayaran Account"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblStatusKontrol.Location = New System.Drawing.Point(55, 19)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(351, 19)
        Me.lblStatusKontrol.TabIndex = 79
        Me.lblStatusKontrol.Text = "Form Bayar pembayaran Account (Piutang)"
        '
        'dtDateDepart
        '
        Me.dtDateDepart.Location = New System.Drawing.Point(169, 105)
        Me.dtDateDepart.Name = "dtDateDepart"
        Me.dtDateDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepart.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepart.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepart.Properties.Mask.EditMask = "d"
        Me.dtDateDepart.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtDateDepart.Properties.ReadOnly = True
        Me.dtDateDepart.Size = New System.Drawing.Size(291, 22)
        Me.dtDateDepart.TabIndex = 90
        '
        'cmbBank
        '
        Me.cmbBank.EditValue = "BCA"
        Me.cmbBank.Location = New System.Drawing.Point(405, 358)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbBank.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Properties.Items.AddRange(New Object() {"BCA", "BRI"})
        Me.cmbBank.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBank.Size = New System.Drawing.Size(55, 22)
        Me.cmbBank.TabIndex = 112
        Me.cmbBank.Visible = False
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(28, 306)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(109, 14)
        Me.LabelControl13.TabIndex = 113
        Me.LabelControl13.Text = "Jenis Pembayaran"
        '
        'cmbJenisPembayaran
        '
        Me.cmbJenisPembayaran.EditValue = "Cash"
        Me.cmbJenisPembayaran.Location = New System.Drawing.Point(169, 302)
        Me.cmbJenisPembayaran.Name = "cmbJenisPembayaran"
        Me.cmbJenisPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaran.Properties.Items.AddRange(New Object() {"Cash", "Bank BCA", "Bank BRI"})
        Me.cmbJenisPembayaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaran.Size = New System.Drawing.Size(291, 22)
        Me.cmbJenisPembayaran.TabIndex = 111
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(17, 58)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl1.Size = New System.Drawing.Size(494, 547)
        Me.XtraTabControl1.TabIndex = 114
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage2, Me.XtraTabPage1})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridData)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(488, 519)
        Me.XtraTabPage2.Text = "History Pembayaran"
        '
        'GridData
        '
        Me.GridData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridData.Location = New System.Drawing.Point(0, 0)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(488, 519)
        Me.GridData.TabIndex = 1
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.cmbBank)
        Me.XtraTabPage1.Controls.Add(Me.dtDateDepart)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl13)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.cmbJenisPembayaran)
        Me.XtraTabPage1.Controls.Add(Me.cmbTrip)
        Me.XtraTabPage1.Controls.Add(Me.txtPassengerName)
        Me.XtraTabPage1.Controls.Add(Me.cmbAgent)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl12)
        Me.XtraTabPage1.Controls.Add(Me.cmbDepart)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl11)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl15)
        Me.XtraTabPage1.Controls.Add(Me.lblPrintDate)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl19)
        Me.XtraTabPage1.Controls.Add(Me.lblPrintBy)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl20)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl10)
        Me.XtraTabPage1.Controls.Add(Me.cmbTimeDepart)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl9)
        Me.XtraTabPage1.Controls.Add(Me.txtTotalKewajiban)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.lblTotalKewajiban)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtNominalBayar)
        Me.XtraTabPage1.Controls.Add(Me.btnCetakInvoice)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl1)
        Me.XtraTabPage1.Controls.Add(Me.btnBayar)
        Me.XtraTabPage1.Controls.Add(Me.txtJumlahAccount)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.txtJumlahdiBayarkan)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(488, 519)
        Me.XtraTabPage1.Text = "Input Pembayaran"
        '
        'frmBayarPiutangsatuan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 617)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Name = "frmBayarPiutangsatuan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Bayar Piutang (Account) Satuan"
        CType(Me.txtPassengerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPrintDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahdiBayarkan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPassengerName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrintDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblPrintBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCetakInvoice As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBayar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahdiBayarkan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahAccount As DevExpress.XtraEditors.TextEdit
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
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbBank As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaran As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
