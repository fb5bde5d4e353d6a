<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPembayaranFeeAccount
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
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNomerInvoice = New DevExpress.XtraEditors.TextEdit()
        Me.txtNamaAgent = New DevExpress.XtraEditors.TextEdit()
        Me.lblTotalKewajiban = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalKewajiban = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisPembayaran = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahBayar = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahSaldo = New DevExpress.XtraEditors.TextEdit()
        Me.btnHitungPiutangFeeAwal = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNomerInvoice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = Global.ZenneRix.My.Resources.Resources.switch_on_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(542, 515)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(133, 38)
        Me.SimpleButton2.TabIndex = 97
        Me.SimpleButton2.Text = "Proses Bayar"
        '
        'GridData
        '
        Me.GridData.Location = New System.Drawing.Point(20, 92)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(655, 361)
        Me.GridData.TabIndex = 107
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(417, 68)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 102
        Me.LabelControl5.Text = "Agent"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(17, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 101
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(55, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(390, 14)
        Me.LabelControl2.TabIndex = 100
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk membayar Invoice"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblStatusKontrol.Location = New System.Drawing.Point(55, 12)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(166, 19)
        Me.lblStatusKontrol.TabIndex = 99
        Me.lblStatusKontrol.Text = "Pembayaran Invoice"
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.Image = Global.ZenneRix.My.Resources.Resources.switch_on_icon
        Me.btnRefresh.Location = New System.Drawing.Point(315, 64)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(85, 22)
        Me.btnRefresh.TabIndex = 94
        Me.btnRefresh.Text = "Refresh"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(20, 68)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(87, 14)
        Me.LabelControl1.TabIndex = 111
        Me.LabelControl1.Text = "Nomer Invoice"
        '
        'txtNomerInvoice
        '
        Me.txtNomerInvoice.EditValue = "16/AC/VIII/2021-303"
        Me.txtNomerInvoice.Location = New System.Drawing.Point(113, 64)
        Me.txtNomerInvoice.Name = "txtNomerInvoice"
        Me.txtNomerInvoice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomerInvoice.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNomerInvoice.Properties.Appearance.Options.UseFont = True
        Me.txtNomerInvoice.Properties.Appearance.Options.UseForeColor = True
        Me.txtNomerInvoice.Size = New System.Drawing.Size(165, 22)
        Me.txtNomerInvoice.TabIndex = 110
        Me.txtNomerInvoice.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtNamaAgent
        '
        Me.txtNamaAgent.EditValue = "Nama Agent"
        Me.txtNamaAgent.Enabled = False
        Me.txtNamaAgent.Location = New System.Drawing.Point(463, 65)
        Me.txtNamaAgent.Name = "txtNamaAgent"
        Me.txtNamaAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNamaAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtNamaAgent.Properties.Appearance.Options.UseFont = True
        Me.txtNamaAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaAgent.Properties.ReadOnly = True
        Me.txtNamaAgent.Size = New System.Drawing.Size(212, 22)
        Me.txtNamaAgent.TabIndex = 112
        Me.txtNamaAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'lblTotalKewajiban
        '
        Me.lblTotalKewajiban.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalKewajiban.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTotalKewajiban.Location = New System.Drawing.Point(22, 463)
        Me.lblTotalKewajiban.Name = "lblTotalKewajiban"
        Me.lblTotalKewajiban.Size = New System.Drawing.Size(133, 14)
        Me.lblTotalKewajiban.TabIndex = 119
        Me.lblTotalKewajiban.Text = "Total Kewajiban (Rp.)"
        '
        'txtTotalKewajiban
        '
        Me.txtTotalKewajiban.EditValue = "250.000"
        Me.txtTotalKewajiban.Location = New System.Drawing.Point(164, 459)
        Me.txtTotalKewajiban.Name = "txtTotalKewajiban"
        Me.txtTotalKewajiban.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTotalKewajiban.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseFont = True
        Me.txtTotalKewajiban.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalKewajiban.Properties.ReadOnly = True
        Me.txtTotalKewajiban.Size = New System.Drawing.Size(134, 22)
        Me.txtTotalKewajiban.TabIndex = 113
        Me.txtTotalKewajiban.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(400, 491)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(109, 14)
        Me.LabelControl4.TabIndex = 118
        Me.LabelControl4.Text = "Jenis Pembayaran"
        '
        'cmbJenisPembayaran
        '
        Me.cmbJenisPembayaran.EditValue = "Cash"
        Me.cmbJenisPembayaran.Location = New System.Drawing.Point(541, 487)
        Me.cmbJenisPembayaran.Name = "cmbJenisPembayaran"
        Me.cmbJenisPembayaran.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisPembayaran.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisPembayaran.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisPembayaran.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisPembayaran.Properties.Items.AddRange(New Object() {"Cash", "Bank BCA", "Bank BRI", "Saldo"})
        Me.cmbJenisPembayaran.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisPembayaran.Size = New System.Drawing.Size(134, 22)
        Me.cmbJenisPembayaran.TabIndex = 114
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(401, 463)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(132, 16)
        Me.LabelControl6.TabIndex = 117
        Me.LabelControl6.Text = "Jumlah Bayar (Rp.)"
        '
        'txtJumlahBayar
        '
        Me.txtJumlahBayar.EditValue = "2500000"
        Me.txtJumlahBayar.Location = New System.Drawing.Point(542, 459)
        Me.txtJumlahBayar.Name = "txtJumlahBayar"
        Me.txtJumlahBayar.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahBayar.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahBayar.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahBayar.Size = New System.Drawing.Size(134, 22)
        Me.txtJumlahBayar.TabIndex = 116
        Me.txtJumlahBayar.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl33.Enabled = False
        Me.LabelControl33.Location = New System.Drawing.Point(21, 491)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(116, 14)
        Me.LabelControl33.TabIndex = 120
        Me.LabelControl33.Text = "Jumlah Saldo (Rp.)"
        Me.LabelControl33.Visible = False
        '
        'txtJumlahSaldo
        '
        Me.txtJumlahSaldo.EditValue = "175.000"
        Me.txtJumlahSaldo.Enabled = False
        Me.txtJumlahSaldo.Location = New System.Drawing.Point(164, 488)
        Me.txtJumlahSaldo.Name = "txtJumlahSaldo"
        Me.txtJumlahSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahSaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtJumlahSaldo.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahSaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahSaldo.Properties.ReadOnly = True
        Me.txtJumlahSaldo.Size = New System.Drawing.Size(134, 22)
        Me.txtJumlahSaldo.TabIndex = 121
        Me.txtJumlahSaldo.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtJumlahSaldo.Visible = False
        '
        'btnHitungPiutangFeeAwal
        '
        Me.btnHitungPiutangFeeAwal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHitungPiutangFeeAwal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHitungPiutangFeeAwal.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnHitungPiutangFeeAwal.Appearance.Options.UseFont = True
        Me.btnHitungPiutangFeeAwal.Appearance.Options.UseForeColor = True
        Me.btnHitungPiutangFeeAwal.Image = Global.ZenneRix.My.Resources.Resources.History_icon
        Me.btnHitungPiutangFeeAwal.Location = New System.Drawing.Point(280, 64)
        Me.btnHitungPiutangFeeAwal.Name = "btnHitungPiutangFeeAwal"
        Me.btnHitungPiutangFeeAwal.Size = New System.Drawing.Size(32, 22)
        Me.btnHitungPiutangFeeAwal.TabIndex = 326
        '
        'frmPembayaranFeeAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(690, 574)
        Me.Controls.Add(Me.btnHitungPiutangFeeAwal)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.txtJumlahSaldo)
        Me.Controls.Add(Me.lblTotalKewajiban)
        Me.Controls.Add(Me.txtTotalKewajiban)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmbJenisPembayaran)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtJumlahBayar)
        Me.Controls.Add(Me.txtNamaAgent)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtNomerInvoice)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Controls.Add(Me.btnRefresh)
        Me.Name = "frmPembayaranFeeAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Pembayaran Account / Fee"
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNomerInvoice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNamaAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKewajiban.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisPembayaran.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNomerInvoice As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNamaAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotalKewajiban As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalKewajiban As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisPembayaran As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahBayar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahSaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnHitungPiutangFeeAwal As DevExpress.XtraEditors.SimpleButton
End Class
