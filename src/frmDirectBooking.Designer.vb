<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectBooking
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
        Me.lblCaption = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTicketNumber = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dtBookingDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBookedBy = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHandphone = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTrip = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJourney = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPaymentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbBank = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDownPayment = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepart = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPinPoinPickupDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDropOffDepart = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAdaReturn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateReturn = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeReturn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPinPoinPickupReturn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbDropOffReturn = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAdaExtra = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAdditional = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemark = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeMember = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHargaTiket = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtHargaExtra = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalCargo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtGrandTotal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeServer = New DevExpress.XtraEditors.TextEdit()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHitung = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSimpan = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNamaPass = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbStatusPass = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbNationality = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisKelamin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnTambahPax = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHapusPax = New DevExpress.XtraEditors.SimpleButton()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.txtItemCargo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtItemCargo6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtQtyCargo6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtHargaCargo6 = New DevExpress.XtraEditors.TextEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.txtTicketNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBookingDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBookedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHandphone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJourney.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDownPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPinPoinPickupDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAdaReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPinPoinPickupReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDropOffReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAdaExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAdditional.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeMember.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaTiket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaExtra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalCargo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGrandTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaPass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStatusPass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNationality.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisKelamin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemCargo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtQtyCargo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHargaCargo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCaption.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblCaption.Location = New System.Drawing.Point(12, 12)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(300, 19)
        Me.lblCaption.TabIndex = 0
        Me.lblCaption.Text = "Pre-Booking"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Ticket Number"
        '
        'txtTicketNumber
        '
        Me.txtTicketNumber.Location = New System.Drawing.Point(110, 50)
        Me.txtTicketNumber.Name = "txtTicketNumber"
        Me.txtTicketNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTicketNumber.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTicketNumber.Properties.Appearance.Options.UseFont = True
        Me.txtTicketNumber.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicketNumber.Properties.ReadOnly = True
        Me.txtTicketNumber.Size = New System.Drawing.Size(210, 22)
        Me.txtTicketNumber.TabIndex = 2
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 82)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Booking Date"
        '
        'dtBookingDate
        '
        Me.dtBookingDate.EditValue = Nothing
        Me.dtBookingDate.Location = New System.Drawing.Point(110, 78)
        Me.dtBookingDate.Name = "dtBookingDate"
        Me.dtBookingDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dtBookingDate.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtBookingDate.Properties.Appearance.Options.UseFont = True
        Me.dtBookingDate.Properties.Appearance.Options.UseForeColor = True
        Me.dtBookingDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtBookingDate.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtBookingDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtBookingDate.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtBookingDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtBookingDate.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.dtBookingDate.Size = New System.Drawing.Size(210, 22)
        Me.dtBookingDate.TabIndex = 4
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 110)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Agent"
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(110, 106)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.ReadOnly = True
        Me.cmbAgent.Size = New System.Drawing.Size(210, 22)
        Me.cmbAgent.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 138)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Booked By"
        '
        'txtBookedBy
        '
        Me.txtBookedBy.Location = New System.Drawing.Point(110, 134)
        Me.txtBookedBy.Name = "txtBookedBy"
        Me.txtBookedBy.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtBookedBy.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBookedBy.Properties.Appearance.Options.UseFont = True
        Me.txtBookedBy.Properties.Appearance.Options.UseForeColor = True
        Me.txtBookedBy.Size = New System.Drawing.Size(210, 22)
        Me.txtBookedBy.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(12, 166)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Handphone"
        '
        'txtHandphone
        '
        Me.txtHandphone.Location = New System.Drawing.Point(110, 162)
        Me.txtHandphone.Name = "txtHandphone"
        Me.txtHandphone.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHandphone.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHandphone.Properties.Appearance.Options.UseFont = True
        Me.txtHandphone.Properties.Appearance.Options.UseForeColor = True
        Me.txtHandphone.Size = New System.Drawing.Size(210, 22)
        Me.txtHandphone.TabIndex = 10
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(12, 194)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Type Trip"
        '
        'cmbTrip
        '
        Me.cmbTrip.Location = New System.Drawing.Point(110, 190)
        Me.cmbTrip.Name = "cmbTrip"
        Me.cmbTrip.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTrip.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTrip.Properties.Appearance.Options.UseFont = True
        Me.cmbTrip.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTrip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTrip.Properties.Items.AddRange(New Object() {"Ticket Only (Stay)", "Ticket Only Return Today", "Snorkeling Trip", "One Day Trip", "Stay Well Package", "Nusa Penida Twin Islands", "Nusa Penida West Trip", "Nusa Ceningan Trip"})
        Me.cmbTrip.Size = New System.Drawing.Size(210, 22)
        Me.cmbTrip.TabIndex = 12
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(12, 222)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Journey"
        '
        'cmbJourney
        '
        Me.cmbJourney.Location = New System.Drawing.Point(110, 218)
        Me.cmbJourney.Name = "cmbJourney"
        Me.cmbJourney.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJourney.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJourney.Properties.Appearance.Options.UseFont = True
        Me.cmbJourney.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJourney.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJourney.Properties.Items.AddRange(New Object() {"Sanur - Lembongan", "Sanur - Nusa Penida", "Sanur - Gili"})
        Me.cmbJourney.Size = New System.Drawing.Size(210, 22)
        Me.cmbJourney.TabIndex = 14
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(12, 250)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl8.TabIndex = 15
        Me.LabelControl8.Text = "Payment Type"
        '
        'cmbPaymentType
        '
        Me.cmbPaymentType.Location = New System.Drawing.Point(110, 246)
        Me.cmbPaymentType.Name = "cmbPaymentType"
        Me.cmbPaymentType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPaymentType.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPaymentType.Properties.Appearance.Options.UseFont = True
        Me.cmbPaymentType.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPaymentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPaymentType.Size = New System.Drawing.Size(210, 22)
        Me.cmbPaymentType.TabIndex = 16
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(12, 278)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl9.TabIndex = 17
        Me.LabelControl9.Text = "Bank"
        '
        'cmbBank
        '
        Me.cmbBank.Location = New System.Drawing.Point(110, 274)
        Me.cmbBank.Name = "cmbBank"
        Me.cmbBank.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbBank.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBank.Properties.Appearance.Options.UseFont = True
        Me.cmbBank.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBank.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBank.Properties.Items.AddRange(New Object() {"-", "BANK BCA", "BANK BRI"})
        Me.cmbBank.Size = New System.Drawing.Size(210, 22)
        Me.cmbBank.TabIndex = 18
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(12, 306)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Down Payment"
        '
        'txtDownPayment
        '
        Me.txtDownPayment.Location = New System.Drawing.Point(110, 302)
        Me.txtDownPayment.Name = "txtDownPayment"
        Me.txtDownPayment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDownPayment.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDownPayment.Properties.Appearance.Options.UseFont = True
        Me.txtDownPayment.Properties.Appearance.Options.UseForeColor = True
        Me.txtDownPayment.Size = New System.Drawing.Size(210, 22)
        Me.txtDownPayment.TabIndex = 20
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(340, 54)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl11.TabIndex = 21
        Me.LabelControl11.Text = "Departure"
        '
        'cmbDepart
        '
        Me.cmbDepart.Location = New System.Drawing.Point(440, 50)
        Me.cmbDepart.Name = "cmbDepart"
        Me.cmbDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDepart.Properties.Items.AddRange(New Object() {"Sanur", "Lembongan"})
        Me.cmbDepart.Size = New System.Drawing.Size(210, 22)
        Me.cmbDepart.TabIndex = 22
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(340, 82)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl12.TabIndex = 23
        Me.LabelControl12.Text = "Date Depart"
        '
        'dtDateDepart
        '
        Me.dtDateDepart.EditValue = Nothing
        Me.dtDateDepart.Location = New System.Drawing.Point(440, 78)
        Me.dtDateDepart.Name = "dtDateDepart"
        Me.dtDateDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dtDateDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepart.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepart.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepart.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepart.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepart.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateDepart.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateDepart.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.dtDateDepart.Size = New System.Drawing.Size(210, 22)
        Me.dtDateDepart.TabIndex = 24
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(340, 110)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl13.TabIndex = 25
        Me.LabelControl13.Text = "Time Depart"
        '
        'cmbTimeDepart
        '
        Me.cmbTimeDepart.Location = New System.Drawing.Point(440, 106)
        Me.cmbTimeDepart.Name = "cmbTimeDepart"
        Me.cmbTimeDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepart.Size = New System.Drawing.Size(210, 22)
        Me.cmbTimeDepart.TabIndex = 26
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(340, 138)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl14.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl14.TabIndex = 27
        Me.LabelControl14.Text = "Pickup"
        '
        'cmbPinPoinPickupDepart
        '
        Me.cmbPinPoinPickupDepart.Location = New System.Drawing.Point(440, 134)
        Me.cmbPinPoinPickupDepart.Name = "cmbPinPoinPickupDepart"
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPinPoinPickupDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPinPoinPickupDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPinPoinPickupDepart.Size = New System.Drawing.Size(210, 22)
        Me.cmbPinPoinPickupDepart.TabIndex = 28
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(340, 166)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl15.TabIndex = 29
        Me.LabelControl15.Text = "Drop-off"
        '
        'cmbDropOffDepart
        '
        Me.cmbDropOffDepart.Location = New System.Drawing.Point(440, 162)
        Me.cmbDropOffDepart.Name = "cmbDropOffDepart"
        Me.cmbDropOffDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDropOffDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDropOffDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDropOffDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDropOffDepart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDropOffDepart.Size = New System.Drawing.Size(210, 22)
        Me.cmbDropOffDepart.TabIndex = 30
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(340, 194)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl16.TabIndex = 31
        Me.LabelControl16.Text = "Return Trip?"
        '
        'cmbAdaReturn
        '
        Me.cmbAdaReturn.Location = New System.Drawing.Point(440, 190)
        Me.cmbAdaReturn.Name = "cmbAdaReturn"
        Me.cmbAdaReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAdaReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAdaReturn.Properties.Appearance.Options.UseFont = True
        Me.cmbAdaReturn.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAdaReturn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdaReturn.Properties.Items.AddRange(New Object() {"YA", "TIDAK"})
        Me.cmbAdaReturn.Size = New System.Drawing.Size(210, 22)
        Me.cmbAdaReturn.TabIndex = 32
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(340, 222)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl17.TabIndex = 33
        Me.LabelControl17.Text = "Date Return"
        '
        'dtDateReturn
        '
        Me.dtDateReturn.EditValue = Nothing
        Me.dtDateReturn.Location = New System.Drawing.Point(440, 218)
        Me.dtDateReturn.Name = "dtDateReturn"
        Me.dtDateReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.dtDateReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateReturn.Properties.Appearance.Options.UseFont = True
        Me.dtDateReturn.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateReturn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateReturn.Properties.DisplayFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateReturn.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateReturn.Properties.EditFormat.FormatString = "yyyy-MM-dd"
        Me.dtDateReturn.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dtDateReturn.Properties.Mask.EditMask = "yyyy-MM-dd"
        Me.dtDateReturn.Size = New System.Drawing.Size(210, 22)
        Me.dtDateReturn.TabIndex = 34
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(340, 250)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl18.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl18.TabIndex = 35
        Me.LabelControl18.Text = "Time Return"
        '
        'cmbTimeReturn
        '
        Me.cmbTimeReturn.Location = New System.Drawing.Point(440, 246)
        Me.cmbTimeReturn.Name = "cmbTimeReturn"
        Me.cmbTimeReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeReturn.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeReturn.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeReturn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeReturn.Size = New System.Drawing.Size(210, 22)
        Me.cmbTimeReturn.TabIndex = 36
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(340, 278)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl19.TabIndex = 37
        Me.LabelControl19.Text = "Pickup Return"
        '
        'cmbPinPoinPickupReturn
        '
        Me.cmbPinPoinPickupReturn.Location = New System.Drawing.Point(440, 274)
        Me.cmbPinPoinPickupReturn.Name = "cmbPinPoinPickupReturn"
        Me.cmbPinPoinPickupReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPinPoinPickupReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPinPoinPickupReturn.Properties.Appearance.Options.UseFont = True
        Me.cmbPinPoinPickupReturn.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPinPoinPickupReturn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbPinPoinPickupReturn.Size = New System.Drawing.Size(210, 22)
        Me.cmbPinPoinPickupReturn.TabIndex = 38
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(340, 306)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl20.TabIndex = 39
        Me.LabelControl20.Text = "Drop Return"
        '
        'cmbDropOffReturn
        '
        Me.cmbDropOffReturn.Location = New System.Drawing.Point(440, 302)
        Me.cmbDropOffReturn.Name = "cmbDropOffReturn"
        Me.cmbDropOffReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDropOffReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDropOffReturn.Properties.Appearance.Options.UseFont = True
        Me.cmbDropOffReturn.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDropOffReturn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbDropOffReturn.Size = New System.Drawing.Size(210, 22)
        Me.cmbDropOffReturn.TabIndex = 40
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(670, 54)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl21.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl21.TabIndex = 41
        Me.LabelControl21.Text = "Include Extra?"
        '
        'cmbAdaExtra
        '
        Me.cmbAdaExtra.Location = New System.Drawing.Point(770, 50)
        Me.cmbAdaExtra.Name = "cmbAdaExtra"
        Me.cmbAdaExtra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAdaExtra.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAdaExtra.Properties.Appearance.Options.UseFont = True
        Me.cmbAdaExtra.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAdaExtra.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAdaExtra.Properties.Items.AddRange(New Object() {"YA", "TIDAK"})
        Me.cmbAdaExtra.Size = New System.Drawing.Size(210, 22)
        Me.cmbAdaExtra.TabIndex = 42
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(670, 82)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl22.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl22.TabIndex = 43
        Me.LabelControl22.Text = "Additional"
        '
        'txtAdditional
        '
        Me.txtAdditional.Location = New System.Drawing.Point(770, 78)
        Me.txtAdditional.Name = "txtAdditional"
        Me.txtAdditional.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAdditional.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAdditional.Properties.Appearance.Options.UseFont = True
        Me.txtAdditional.Properties.Appearance.Options.UseForeColor = True
        Me.txtAdditional.Size = New System.Drawing.Size(210, 22)
        Me.txtAdditional.TabIndex = 44
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(670, 110)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl23.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl23.TabIndex = 45
        Me.LabelControl23.Text = "Remark"
        '
        'txtRemark
        '
        Me.txtRemark.Location = New System.Drawing.Point(770, 106)
        Me.txtRemark.Name = "txtRemark"
        Me.txtRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtRemark.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtRemark.Properties.Appearance.Options.UseFont = True
        Me.txtRemark.Properties.Appearance.Options.UseForeColor = True
        Me.txtRemark.Size = New System.Drawing.Size(210, 22)
        Me.txtRemark.TabIndex = 46
        '
        'LabelControl24
        '
        Me.LabelControl24.Location = New System.Drawing.Point(670, 138)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl24.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl24.TabIndex = 47
        Me.LabelControl24.Text = "Kode Member"
        '
        'txtKodeMember
        '
        Me.txtKodeMember.Location = New System.Drawing.Point(770, 134)
        Me.txtKodeMember.Name = "txtKodeMember"
        Me.txtKodeMember.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeMember.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeMember.Properties.Appearance.Options.UseFont = True
        Me.txtKodeMember.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeMember.Size = New System.Drawing.Size(130, 22)
        Me.txtKodeMember.TabIndex = 48
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(670, 166)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl25.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl25.TabIndex = 49
        Me.LabelControl25.Text = "Harga Tiket"
        '
        'txtHargaTiket
        '
        Me.txtHargaTiket.Location = New System.Drawing.Point(770, 162)
        Me.txtHargaTiket.Name = "txtHargaTiket"
        Me.txtHargaTiket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaTiket.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaTiket.Properties.Appearance.Options.UseFont = True
        Me.txtHargaTiket.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaTiket.Properties.ReadOnly = True
        Me.txtHargaTiket.Size = New System.Drawing.Size(210, 22)
        Me.txtHargaTiket.TabIndex = 50
        '
        'LabelControl26
        '
        Me.LabelControl26.Location = New System.Drawing.Point(670, 194)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl26.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl26.TabIndex = 51
        Me.LabelControl26.Text = "Harga Extra"
        '
        'txtHargaExtra
        '
        Me.txtHargaExtra.Location = New System.Drawing.Point(770, 190)
        Me.txtHargaExtra.Name = "txtHargaExtra"
        Me.txtHargaExtra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaExtra.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaExtra.Properties.Appearance.Options.UseFont = True
        Me.txtHargaExtra.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaExtra.Size = New System.Drawing.Size(210, 22)
        Me.txtHargaExtra.TabIndex = 52
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(670, 222)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl27.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl27.TabIndex = 53
        Me.LabelControl27.Text = "Total Cargo"
        '
        'txtTotalCargo
        '
        Me.txtTotalCargo.Location = New System.Drawing.Point(770, 218)
        Me.txtTotalCargo.Name = "txtTotalCargo"
        Me.txtTotalCargo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTotalCargo.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalCargo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalCargo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalCargo.Properties.ReadOnly = True
        Me.txtTotalCargo.Size = New System.Drawing.Size(210, 22)
        Me.txtTotalCargo.TabIndex = 54
        '
        'LabelControl28
        '
        Me.LabelControl28.Location = New System.Drawing.Point(670, 250)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl28.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl28.TabIndex = 55
        Me.LabelControl28.Text = "Grand Total"
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.Location = New System.Drawing.Point(770, 246)
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtGrandTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtGrandTotal.Properties.Appearance.Options.UseFont = True
        Me.txtGrandTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtGrandTotal.Properties.ReadOnly = True
        Me.txtGrandTotal.Size = New System.Drawing.Size(210, 22)
        Me.txtGrandTotal.TabIndex = 56
        '
        'LabelControl29
        '
        Me.LabelControl29.Location = New System.Drawing.Point(670, 278)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl29.Size = New System.Drawing.Size(95, 14)
        Me.LabelControl29.TabIndex = 57
        Me.LabelControl29.Text = "Kode Server"
        '
        'txtKodeServer
        '
        Me.txtKodeServer.Location = New System.Drawing.Point(770, 274)
        Me.txtKodeServer.Name = "txtKodeServer"
        Me.txtKodeServer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeServer.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeServer.Properties.Appearance.Options.UseFont = True
        Me.txtKodeServer.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeServer.Properties.UseSystemPasswordChar = True
        Me.txtKodeServer.Size = New System.Drawing.Size(210, 22)
        Me.txtKodeServer.TabIndex = 58
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(905, 134)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 22)
        Me.btnAdd.TabIndex = 59
        Me.btnAdd.Text = "Add"
        '
        'btnHitung
        '
        Me.btnHitung.Location = New System.Drawing.Point(670, 310)
        Me.btnHitung.Name = "btnHitung"
        Me.btnHitung.Size = New System.Drawing.Size(150, 30)
        Me.btnHitung.TabIndex = 60
        Me.btnHitung.Text = "Hitung Harga"
        '
        'btnSimpan
        '
        Me.btnSimpan.Location = New System.Drawing.Point(830, 310)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(150, 30)
        Me.btnSimpan.TabIndex = 61
        Me.btnSimpan.Text = "Simpan"
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(12, 354)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl30.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl30.TabIndex = 62
        Me.LabelControl30.Text = "Nama Pax"
        '
        'txtNamaPass
        '
        Me.txtNamaPass.Location = New System.Drawing.Point(85, 350)
        Me.txtNamaPass.Name = "txtNamaPass"
        Me.txtNamaPass.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNamaPass.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaPass.Properties.Appearance.Options.UseFont = True
        Me.txtNamaPass.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaPass.Size = New System.Drawing.Size(170, 22)
        Me.txtNamaPass.TabIndex = 63
        '
        'LabelControl31
        '
        Me.LabelControl31.Location = New System.Drawing.Point(265, 354)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl31.Size = New System.Drawing.Size(45, 14)
        Me.LabelControl31.TabIndex = 64
        Me.LabelControl31.Text = "Status"
        '
        'cmbStatusPass
        '
        Me.cmbStatusPass.Location = New System.Drawing.Point(310, 350)
        Me.cmbStatusPass.Name = "cmbStatusPass"
        Me.cmbStatusPass.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbStatusPass.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbStatusPass.Properties.Appearance.Options.UseFont = True
        Me.cmbStatusPass.Properties.Appearance.Options.UseForeColor = True
        Me.cmbStatusPass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatusPass.Properties.Items.AddRange(New Object() {"WNA Adult", "WNA Child", "WNI Adult", "WNI Child", "FOC", "GUIDE", "INFANT"})
        Me.cmbStatusPass.Size = New System.Drawing.Size(110, 22)
        Me.cmbStatusPass.TabIndex = 65
        '
        'LabelControl32
        '
        Me.LabelControl32.Location = New System.Drawing.Point(430, 354)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl32.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl32.TabIndex = 66
        Me.LabelControl32.Text = "Nationality"
        '
        'cmbNationality
        '
        Me.cmbNationality.Location = New System.Drawing.Point(500, 350)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbNationality.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbNationality.Properties.Appearance.Options.UseFont = True
        Me.cmbNationality.Properties.Appearance.Options.UseForeColor = True
        Me.cmbNationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNationality.Size = New System.Drawing.Size(130, 22)
        Me.cmbNationality.TabIndex = 67
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(12, 382)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl33.Size = New System.Drawing.Size(70, 14)
        Me.LabelControl33.TabIndex = 68
        Me.LabelControl33.Text = "Sex"
        '
        'cmbJenisKelamin
        '
        Me.cmbJenisKelamin.Location = New System.Drawing.Point(85, 378)
        Me.cmbJenisKelamin.Name = "cmbJenisKelamin"
        Me.cmbJenisKelamin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisKelamin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisKelamin.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisKelamin.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisKelamin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisKelamin.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbJenisKelamin.Size = New System.Drawing.Size(170, 22)
        Me.cmbJenisKelamin.TabIndex = 69
        '
        'btnTambahPax
        '
        Me.btnTambahPax.Location = New System.Drawing.Point(310, 378)
        Me.btnTambahPax.Name = "btnTambahPax"
        Me.btnTambahPax.Size = New System.Drawing.Size(110, 22)
        Me.btnTambahPax.TabIndex = 70
        Me.btnTambahPax.Text = "Tambah Pax"
        '
        'btnHapusPax
        '
        Me.btnHapusPax.Location = New System.Drawing.Point(430, 378)
        Me.btnHapusPax.Name = "btnHapusPax"
        Me.btnHapusPax.Size = New System.Drawing.Size(110, 22)
        Me.btnHapusPax.TabIndex = 71
        Me.btnHapusPax.Text = "Hapus Pax"
        '
        'GridData
        '
        Me.GridData.Location = New System.Drawing.Point(12, 410)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(618, 250)
        Me.GridData.TabIndex = 72
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(650, 354)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl34.Size = New System.Drawing.Size(120, 14)
        Me.LabelControl34.TabIndex = 73
        Me.LabelControl34.Text = "Item Cargo"
        '
        'LabelControl35
        '
        Me.LabelControl35.Location = New System.Drawing.Point(825, 354)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl35.Size = New System.Drawing.Size(40, 14)
        Me.LabelControl35.TabIndex = 74
        Me.LabelControl35.Text = "Qty"
        '
        'LabelControl36
        '
        Me.LabelControl36.Location = New System.Drawing.Point(880, 354)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl36.Size = New System.Drawing.Size(60, 14)
        Me.LabelControl36.TabIndex = 75
        Me.LabelControl36.Text = "Harga"
        '
        'txtItemCargo1
        '
        Me.txtItemCargo1.Location = New System.Drawing.Point(650, 372)
        Me.txtItemCargo1.Name = "txtItemCargo1"
        Me.txtItemCargo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo1.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo1.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo1.Properties.ReadOnly = True
        Me.txtItemCargo1.Size = New System.Drawing.Size(170, 22)
        Me.txtItemCargo1.TabIndex = 76
        '
        'txtQtyCargo1
        '
        Me.txtQtyCargo1.Location = New System.Drawing.Point(825, 372)
        Me.txtQtyCargo1.Name = "txtQtyCargo1"
        Me.txtQtyCargo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo1.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo1.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo1.Size = New System.Drawing.Size(50, 22)
        Me.txtQtyCargo1.TabIndex = 77
        '
        'txtHargaCargo1
        '
        Me.txtHargaCargo1.Location = New System.Drawing.Point(880, 372)
        Me.txtHargaCargo1.Name = "txtHargaCargo1"
        Me.txtHargaCargo1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo1.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo1.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo1.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo1.Size = New System.Drawing.Size(100, 22)
        Me.txtHargaCargo1.TabIndex = 78
        '
        'txtItemCargo2
        '
        Me.txtItemCargo2.Location = New System.Drawing.Point(650, 400)
        Me.txtItemCargo2.Name = "txtItemCargo2"
        Me.txtItemCargo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo2.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo2.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo2.Properties.ReadOnly = True
        Me.txtItemCargo2.Size = New System.Drawing.Size(170, 22)
        Me.txtItemCargo2.TabIndex = 79
        '
        'txtQtyCargo2
        '
        Me.txtQtyCargo2.Location = New System.Drawing.Point(825, 400)
        Me.txtQtyCargo2.Name = "txtQtyCargo2"
        Me.txtQtyCargo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo2.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo2.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo2.Size = New System.Drawing.Size(50, 22)
        Me.txtQtyCargo2.TabIndex = 80
        '
        'txtHargaCargo2
        '
        Me.txtHargaCargo2.Location = New System.Drawing.Point(880, 400)
        Me.txtHargaCargo2.Name = "txtHargaCargo2"
        Me.txtHargaCargo2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo2.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo2.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo2.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo2.Size = New System.Drawing.Size(100, 22)
        Me.txtHargaCargo2.TabIndex = 81
        '
        'txtItemCargo3
        '
        Me.txtItemCargo3.Location = New System.Drawing.Point(650, 428)
        Me.txtItemCargo3.Name = "txtItemCargo3"
        Me.txtItemCargo3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo3.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo3.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo3.Properties.ReadOnly = True
        Me.txtItemCargo3.Size = New System.Drawing.Size(170, 22)
        Me.txtItemCargo3.TabIndex = 82
        '
        'txtQtyCargo3
        '
        Me.txtQtyCargo3.Location = New System.Drawing.Point(825, 428)
        Me.txtQtyCargo3.Name = "txtQtyCargo3"
        Me.txtQtyCargo3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo3.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo3.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo3.Size = New System.Drawing.Size(50, 22)
        Me.txtQtyCargo3.TabIndex = 83
        '
        'txtHargaCargo3
        '
        Me.txtHargaCargo3.Location = New System.Drawing.Point(880, 428)
        Me.txtHargaCargo3.Name = "txtHargaCargo3"
        Me.txtHargaCargo3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo3.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo3.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo3.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo3.Size = New System.Drawing.Size(100, 22)
        Me.txtHargaCargo3.TabIndex = 84
        '
        'txtItemCargo4
        '
        Me.txtItemCargo4.Location = New System.Drawing.Point(650, 456)
        Me.txtItemCargo4.Name = "txtItemCargo4"
        Me.txtItemCargo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo4.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo4.Properties.ReadOnly = True
        Me.txtItemCargo4.Size = New System.Drawing.Size(170, 22)
        Me.txtItemCargo4.TabIndex = 85
        '
        'txtQtyCargo4
        '
        Me.txtQtyCargo4.Location = New System.Drawing.Point(825, 456)
        Me.txtQtyCargo4.Name = "txtQtyCargo4"
        Me.txtQtyCargo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo4.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo4.Size = New System.Drawing.Size(50, 22)
        Me.txtQtyCargo4.TabIndex = 86
        '
        'txtHargaCargo4
        '
        Me.txtHargaCargo4.Location = New System.Drawing.Point(880, 456)
        Me.txtHargaCargo4.Name = "txtHargaCargo4"
        Me.txtHargaCargo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo4.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo4.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo4.Size = New System.Drawing.Size(100, 22)
        Me.txtHargaCargo4.TabIndex = 87
        '
        'txtItemCargo5
        '
        Me.txtItemCargo5.Location = New System.Drawing.Point(650, 484)
        Me.txtItemCargo5.Name = "txtItemCargo5"
        Me.txtItemCargo5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo5.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo5.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo5.Properties.ReadOnly = True
        Me.txtItemCargo5.Size = New System.Drawing.Size(170, 22)
        Me.txtItemCargo5.TabIndex = 88
        '
        'txtQtyCargo5
        '
        Me.txtQtyCargo5.Location = New System.Drawing.Point(825, 484)
        Me.txtQtyCargo5.Name = "txtQtyCargo5"
        Me.txtQtyCargo5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo5.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo5.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo5.Size = New System.Drawing.Size(50, 22)
        Me.txtQtyCargo5.TabIndex = 89
        '
        'txtHargaCargo5
        '
        Me.txtHargaCargo5.Location = New System.Drawing.Point(880, 484)
        Me.txtHargaCargo5.Name = "txtHargaCargo5"
        Me.txtHargaCargo5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo5.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo5.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo5.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo5.Size = New System.Drawing.Size(100, 22)
        Me.txtHargaCargo5.TabIndex = 90
        '
        'txtItemCargo6
        '
        Me.txtItemCargo6.Location = New System.Drawing.Point(650, 512)
        Me.txtItemCargo6.Name = "txtItemCargo6"
        Me.txtItemCargo6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtItemCargo6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtItemCargo6.Properties.Appearance.Options.UseFont = True
        Me.txtItemCargo6.Properties.Appearance.Options.UseForeColor = True
        Me.txtItemCargo6.Properties.ReadOnly = True
        Me.txtItemCargo6.Size = New System.Drawing.Size(170, 22)
        Me.txtItemCargo6.TabIndex = 91
        '
        'txtQtyCargo6
        '
        Me.txtQtyCargo6.Location = New System.Drawing.Point(825, 512)
        Me.txtQtyCargo6.Name = "txtQtyCargo6"
        Me.txtQtyCargo6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtQtyCargo6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtQtyCargo6.Properties.Appearance.Options.UseFont = True
        Me.txtQtyCargo6.Properties.Appearance.Options.UseForeColor = True
        Me.txtQtyCargo6.Size = New System.Drawing.Size(50, 22)
        Me.txtQtyCargo6.TabIndex = 92
        '
        'txtHargaCargo6
        '
        Me.txtHargaCargo6.Location = New System.Drawing.Point(880, 512)
        Me.txtHargaCargo6.Name = "txtHargaCargo6"
        Me.txtHargaCargo6.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtHargaCargo6.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtHargaCargo6.Properties.Appearance.Options.UseFont = True
        Me.txtHargaCargo6.Properties.Appearance.Options.UseForeColor = True
        Me.txtHargaCargo6.Size = New System.Drawing.Size(100, 22)
        Me.txtHargaCargo6.TabIndex = 93
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'frmDirectBooking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(995, 675)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtTicketNumber)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.dtBookingDate)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cmbAgent)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtBookedBy)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtHandphone)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cmbTrip)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.cmbJourney)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cmbPaymentType)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.cmbBank)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtDownPayment)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.cmbDepart)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.dtDateDepart)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.cmbTimeDepart)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.cmbPinPoinPickupDepart)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.cmbDropOffDepart)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.cmbAdaReturn)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.dtDateReturn)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.cmbTimeReturn)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.cmbPinPoinPickupReturn)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.cmbDropOffReturn)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.cmbAdaExtra)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.txtAdditional)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.txtRemark)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.txtKodeMember)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.txtHargaTiket)
        Me.Controls.Add(Me.LabelControl26)
        Me.Controls.Add(Me.txtHargaExtra)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.txtTotalCargo)
        Me.Controls.Add(Me.LabelControl28)
        Me.Controls.Add(Me.txtGrandTotal)
        Me.Controls.Add(Me.LabelControl29)
        Me.Controls.Add(Me.txtKodeServer)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnHitung)
        Me.Controls.Add(Me.btnSimpan)
        Me.Controls.Add(Me.LabelControl30)
        Me.Controls.Add(Me.txtNamaPass)
        Me.Controls.Add(Me.LabelControl31)
        Me.Controls.Add(Me.cmbStatusPass)
        Me.Controls.Add(Me.LabelControl32)
        Me.Controls.Add(Me.cmbNationality)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.cmbJenisKelamin)
        Me.Controls.Add(Me.btnTambahPax)
        Me.Controls.Add(Me.btnHapusPax)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.LabelControl34)
        Me.Controls.Add(Me.LabelControl35)
        Me.Controls.Add(Me.LabelControl36)
        Me.Controls.Add(Me.txtItemCargo1)
        Me.Controls.Add(Me.txtQtyCargo1)
        Me.Controls.Add(Me.txtHargaCargo1)
        Me.Controls.Add(Me.txtItemCargo2)
        Me.Controls.Add(Me.txtQtyCargo2)
        Me.Controls.Add(Me.txtHargaCargo2)
        Me.Controls.Add(Me.txtItemCargo3)
        Me.Controls.Add(Me.txtQtyCargo3)
        Me.Controls.Add(Me.txtHargaCargo3)
        Me.Controls.Add(Me.txtItemCargo4)
        Me.Controls.Add(Me.txtQtyCargo4)
        Me.Controls.Add(Me.txtHargaCargo4)
        Me.Controls.Add(Me.txtItemCargo5)
        Me.Controls.Add(Me.txtQtyCargo5)
        Me.Controls.Add(Me.txtHargaCargo5)
        Me.Controls.Add(Me.txtItemCargo6)
        Me.Controls.Add(Me.txtQtyCargo6)
        Me.Controls.Add(Me.txtHargaCargo6)
        Me.KeyPreview = True
        Me.Name = "frmDirectBooking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pre-Booking"
        CType(Me.txtTicketNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBookingDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBookedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHandphone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTrip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJourney.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPaymentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDownPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPinPoinPickupDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAdaReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPinPoinPickupReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDropOffReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAdaExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAdditional.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeMember.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaTiket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaExtra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalCargo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGrandTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaPass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStatusPass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNationality.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisKelamin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtItemCargo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtQtyCargo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHargaCargo6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCaption As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTicketNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtBookingDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBookedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHandphone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTrip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJourney As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPaymentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBank As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDownPayment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTimeDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPinPoinPickupDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDropOffDepart As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAdaReturn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateReturn As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTimeReturn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPinPoinPickupReturn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbDropOffReturn As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAdaExtra As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAdditional As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemark As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKodeMember As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHargaTiket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHargaExtra As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalCargo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKodeServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHitung As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSimpan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNamaPass As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbStatusPass As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbNationality As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisKelamin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnTambahPax As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHapusPax As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtItemCargo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQtyCargo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHargaCargo1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtItemCargo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQtyCargo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHargaCargo2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtItemCargo3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQtyCargo3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHargaCargo3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtItemCargo4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQtyCargo4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHargaCargo4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtItemCargo5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQtyCargo5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHargaCargo5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtItemCargo6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtQtyCargo6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtHargaCargo6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
