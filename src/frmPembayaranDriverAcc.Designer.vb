<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPembayaranDriverAcc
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnSimpanTransaksi = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNominalPembayaran = New DevExpress.XtraEditors.TextEdit()
        Me.txtNamaDriver = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPayment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.dtTanggalTransaksi = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeTransaksiHidden = New DevExpress.XtraEditors.TextEdit()
        Me.cmbKategoriPengeluaran = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominalPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPayment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalTransaksi.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalTransaksi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeTransaksiHidden.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbKategoriPengeluaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(53, 27)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(249, 21)
        Me.LabelControl1.TabIndex = 20
        Me.LabelControl1.Text = "Transaksi Pembayaran Driver"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(53, 50)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(366, 18)
        Me.LabelControl2.TabIndex = 21
        Me.LabelControl2.Text = "Form ini digunakan untuk melakukan pembayaran Driver"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources._62909_pen_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(8, 28)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 22
        '
        'btnSimpanTransaksi
        '
        Me.btnSimpanTransaksi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanTransaksi.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanTransaksi.Appearance.Options.UseFont = True
        Me.btnSimpanTransaksi.Appearance.Options.UseForeColor = True
        Me.btnSimpanTransaksi.Image = Global.ZenneRix.My.Resources.Resources.Actions_document_open_icon
        Me.btnSimpanTransaksi.Location = New System.Drawing.Point(641, 580)
        Me.btnSimpanTransaksi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpanTransaksi.Name = "btnSimpanTransaksi"
        Me.btnSimpanTransaksi.Size = New System.Drawing.Size(116, 48)
        Me.btnSimpanTransaksi.TabIndex = 32
        Me.btnSimpanTransaksi.Text = "Bayar"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(22, 504)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(159, 18)
        Me.LabelControl7.TabIndex = 34
        Me.LabelControl7.Text = "Nominal Pembayaran"
        '
        'txtNominalPembayaran
        '
        Me.txtNominalPembayaran.EditValue = ""
        Me.txtNominalPembayaran.Location = New System.Drawing.Point(214, 499)
        Me.txtNominalPembayaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNominalPembayaran.Name = "txtNominalPembayaran"
        Me.txtNominalPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominalPembayaran.Properties.Appearance.Options.UseFont = True
        Me.txtNominalPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominalPembayaran.Properties.ReadOnly = True
        Me.txtNominalPembayaran.Size = New System.Drawing.Size(543, 28)
        Me.txtNominalPembayaran.TabIndex = 31
        Me.txtNominalPembayaran.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtNamaDriver
        '
        Me.txtNamaDriver.EditValue = ""
        Me.txtNamaDriver.Location = New System.Drawing.Point(201, 111)
        Me.txtNamaDriver.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtNamaDriver.Name = "txtNamaDriver"
        Me.txtNamaDriver.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNamaDriver.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaDriver.Properties.Appearance.Options.UseFont = True
        Me.txtNamaDriver.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaDriver.Properties.ReadOnly = True
        Me.txtNamaDriver.Size = New System.Drawing.Size(556, 28)
        Me.txtNamaDriver.TabIndex = 30
        Me.txtNamaDriver.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(22, 116)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "Nama Driver"
        '
        'cmbPayment
        '
        Me.cmbPayment.EditValue = "Cash"
        Me.cmbPayment.Location = New System.Drawing.Point(214, 537)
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
        Me.cmbPayment.Size = New System.Drawing.Size(543, 26)
        Me.cmbPayment.TabIndex = 49
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl48.Location = New System.Drawing.Point(22, 540)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(112, 20)
        Me.LabelControl48.TabIndex = 48
        Me.LabelControl48.Text = "Payment Type"
        '
        'GridData
        '
        Me.GridData.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.GridData.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Location = New System.Drawing.Point(22, 192)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(735, 265)
        Me.GridData.TabIndex = 59
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'dtTanggalTransaksi
        '
        Me.dtTanggalTransaksi.EditValue = Nothing
        Me.dtTanggalTransaksi.Location = New System.Drawing.Point(201, 147)
        Me.dtTanggalTransaksi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtTanggalTransaksi.Name = "dtTanggalTransaksi"
        Me.dtTanggalTransaksi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalTransaksi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalTransaksi.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalTransaksi.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalTransaksi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalTransaksi.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalTransaksi.Size = New System.Drawing.Size(556, 26)
        Me.dtTanggalTransaksi.TabIndex = 60
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(22, 151)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(136, 18)
        Me.LabelControl3.TabIndex = 61
        Me.LabelControl3.Text = "Tanggal Transaksi"
        '
        'txtKodeTransaksiHidden
        '
        Me.txtKodeTransaksiHidden.EditValue = "OTOMATIS"
        Me.txtKodeTransaksiHidden.Location = New System.Drawing.Point(505, 75)
        Me.txtKodeTransaksiHidden.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKodeTransaksiHidden.Name = "txtKodeTransaksiHidden"
        Me.txtKodeTransaksiHidden.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKodeTransaksiHidden.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKodeTransaksiHidden.Properties.Appearance.Options.UseFont = True
        Me.txtKodeTransaksiHidden.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeTransaksiHidden.Size = New System.Drawing.Size(252, 28)
        Me.txtKodeTransaksiHidden.TabIndex = 62
        Me.txtKodeTransaksiHidden.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.txtKodeTransaksiHidden.Visible = False
        '
        'cmbKategoriPengeluaran
        '
        Me.cmbKategoriPengeluaran.EditValue = "Transport FL Sanur"
        Me.cmbKategoriPengeluaran.Location = New System.Drawing.Point(214, 465)
        Me.cmbKategoriPengeluaran.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbKategoriPengeluaran.Name = "cmbKategoriPengeluaran"
        Me.cmbKategoriPengeluaran.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cmbKategoriPengeluaran.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbKategoriPengeluaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbKategoriPengeluaran.Properties.Appearance.Options.UseBackColor = True
        Me.cmbKategoriPengeluaran.Properties.Appearance.Options.UseFont = True
        Me.cmbKategoriPengeluaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbKategoriPengeluaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbKategoriPengeluaran.Properties.Items.AddRange(New Object() {"Transport FL Sanur", "Transport FL Lembongan "})
        Me.cmbKategoriPengeluaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbKategoriPengeluaran.Size = New System.Drawing.Size(543, 26)
        Me.cmbKategoriPengeluaran.TabIndex = 64
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(22, 468)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(173, 20)
        Me.LabelControl4.TabIndex = 63
        Me.LabelControl4.Text = "Kategori Pengeluaran"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = Global.ZenneRix.My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(22, 580)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(116, 48)
        Me.SimpleButton1.TabIndex = 65
        Me.SimpleButton1.Text = "Trial Print"
        '
        'frmPembayaranDriverAcc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 652)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cmbKategoriPengeluaran)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtKodeTransaksiHidden)
        Me.Controls.Add(Me.dtTanggalTransaksi)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.cmbPayment)
        Me.Controls.Add(Me.LabelControl48)
        Me.Controls.Add(Me.btnSimpanTransaksi)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtNominalPembayaran)
        Me.Controls.Add(Me.txtNamaDriver)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Name = "frmPembayaranDriverAcc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pembayaran Driver Pickup Drop"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominalPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPayment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalTransaksi.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalTransaksi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeTransaksiHidden.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbKategoriPengeluaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnSimpanTransaksi As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNominalPembayaran As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNamaDriver As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPayment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dtTanggalTransaksi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKodeTransaksiHidden As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbKategoriPengeluaran As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
