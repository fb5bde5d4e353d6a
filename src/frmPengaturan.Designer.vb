<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPengaturan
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
        Me.txtPingTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtServer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCetakForm = New DevExpress.XtraEditors.SimpleButton()
        Me.cmbServer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAutoDownload = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAutoSync = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJamCheckin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTanggalCheckin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggalPendapatan = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtPingTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAutoDownload.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAutoSync.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJamCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTanggalCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalPendapatan.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalPendapatan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPingTime
        '
        Me.txtPingTime.Enabled = False
        Me.txtPingTime.Location = New System.Drawing.Point(140, 177)
        Me.txtPingTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPingTime.Name = "txtPingTime"
        Me.txtPingTime.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPingTime.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPingTime.Properties.Appearance.Options.UseFont = True
        Me.txtPingTime.Properties.Appearance.Options.UseForeColor = True
        Me.txtPingTime.Properties.ReadOnly = True
        Me.txtPingTime.Size = New System.Drawing.Size(297, 28)
        Me.txtPingTime.TabIndex = 4
        Me.txtPingTime.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(20, 182)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Ping Time"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.Actions_document_open_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(19, 18)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 64
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(63, 41)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(385, 18)
        Me.LabelControl2.TabIndex = 63
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melakukan pengaturan sistem"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(63, 17)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(148, 21)
        Me.LabelControl1.TabIndex = 62
        Me.LabelControl1.Text = "Form Pengaturan"
        '
        'txtServer
        '
        Me.txtServer.Enabled = False
        Me.txtServer.Location = New System.Drawing.Point(140, 208)
        Me.txtServer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtServer.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtServer.Properties.Appearance.Options.UseFont = True
        Me.txtServer.Properties.Appearance.Options.UseForeColor = True
        Me.txtServer.Properties.ReadOnly = True
        Me.txtServer.Size = New System.Drawing.Size(297, 28)
        Me.txtServer.TabIndex = 5
        Me.txtServer.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(20, 213)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(51, 18)
        Me.LabelControl3.TabIndex = 67
        Me.LabelControl3.Text = "Server"
        '
        'btnCetakForm
        '
        Me.btnCetakForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCetakForm.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakForm.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakForm.Appearance.Options.UseFont = True
        Me.btnCetakForm.Appearance.Options.UseForeColor = True
        Me.btnCetakForm.Image = Global.ZenneRix.My.Resources.Resources.Printer_icon_1
        Me.btnCetakForm.Location = New System.Drawing.Point(261, 322)
        Me.btnCetakForm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCetakForm.Name = "btnCetakForm"
        Me.btnCetakForm.Size = New System.Drawing.Size(176, 48)
        Me.btnCetakForm.TabIndex = 6
        Me.btnCetakForm.Text = "Simpan Pengaturan"
        '
        'cmbServer
        '
        Me.cmbServer.EditValue = "Online Server"
        Me.cmbServer.Enabled = False
        Me.cmbServer.Location = New System.Drawing.Point(140, 78)
        Me.cmbServer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbServer.Name = "cmbServer"
        Me.cmbServer.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbServer.Properties.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.cmbServer.Properties.Appearance.Options.UseFont = True
        Me.cmbServer.Properties.Appearance.Options.UseForeColor = True
        Me.cmbServer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbServer.Properties.Items.AddRange(New Object() {"Online Server", "Local Server"})
        Me.cmbServer.Properties.ReadOnly = True
        Me.cmbServer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbServer.Size = New System.Drawing.Size(297, 24)
        Me.cmbServer.TabIndex = 1
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LabelControl48.Location = New System.Drawing.Point(20, 82)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl48.TabIndex = 71
        Me.LabelControl48.Text = "Pilih Server"
        '
        'txtAutoDownload
        '
        Me.txtAutoDownload.Enabled = False
        Me.txtAutoDownload.Location = New System.Drawing.Point(140, 112)
        Me.txtAutoDownload.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAutoDownload.Name = "txtAutoDownload"
        Me.txtAutoDownload.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAutoDownload.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAutoDownload.Properties.Appearance.Options.UseFont = True
        Me.txtAutoDownload.Properties.Appearance.Options.UseForeColor = True
        Me.txtAutoDownload.Properties.ReadOnly = True
        Me.txtAutoDownload.Size = New System.Drawing.Size(45, 28)
        Me.txtAutoDownload.TabIndex = 2
        Me.txtAutoDownload.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(20, 117)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(112, 18)
        Me.LabelControl4.TabIndex = 72
        Me.LabelControl4.Text = "Auto Download"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl5.Location = New System.Drawing.Point(192, 117)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 18)
        Me.LabelControl5.TabIndex = 74
        Me.LabelControl5.Text = "menit sekali"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl6.Location = New System.Drawing.Point(192, 149)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(204, 18)
        Me.LabelControl6.TabIndex = 77
        Me.LabelControl6.Text = "menit , setelah boat berangkat"
        '
        'txtAutoSync
        '
        Me.txtAutoSync.Enabled = False
        Me.txtAutoSync.Location = New System.Drawing.Point(140, 144)
        Me.txtAutoSync.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtAutoSync.Name = "txtAutoSync"
        Me.txtAutoSync.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAutoSync.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAutoSync.Properties.Appearance.Options.UseFont = True
        Me.txtAutoSync.Properties.Appearance.Options.UseForeColor = True
        Me.txtAutoSync.Properties.ReadOnly = True
        Me.txtAutoSync.Size = New System.Drawing.Size(45, 28)
        Me.txtAutoSync.TabIndex = 3
        Me.txtAutoSync.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(20, 149)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(113, 18)
        Me.LabelControl7.TabIndex = 75
        Me.LabelControl7.Text = "Auto Sync Data"
        '
        'cmbJamCheckin
        '
        Me.cmbJamCheckin.EditValue = "Sesuai Rule"
        Me.cmbJamCheckin.Location = New System.Drawing.Point(140, 254)
        Me.cmbJamCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbJamCheckin.Name = "cmbJamCheckin"
        Me.cmbJamCheckin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbJamCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.cmbJamCheckin.Properties.Appearance.Options.UseFont = True
        Me.cmbJamCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJamCheckin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJamCheckin.Properties.Items.AddRange(New Object() {"Sesuai Rule", "Abaikan Jam Check-In"})
        Me.cmbJamCheckin.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJamCheckin.Size = New System.Drawing.Size(297, 24)
        Me.cmbJamCheckin.TabIndex = 78
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LabelControl9.Location = New System.Drawing.Point(20, 258)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(104, 18)
        Me.LabelControl9.TabIndex = 79
        Me.LabelControl9.Text = "Jam Check-In"
        '
        'cmbTanggalCheckin
        '
        Me.cmbTanggalCheckin.EditValue = "Sesuai Rule"
        Me.cmbTanggalCheckin.Location = New System.Drawing.Point(140, 288)
        Me.cmbTanggalCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTanggalCheckin.Name = "cmbTanggalCheckin"
        Me.cmbTanggalCheckin.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTanggalCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.cmbTanggalCheckin.Properties.Appearance.Options.UseFont = True
        Me.cmbTanggalCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTanggalCheckin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTanggalCheckin.Properties.Items.AddRange(New Object() {"Sesuai Rule", "Abaikan Tanggal Check-In"})
        Me.cmbTanggalCheckin.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTanggalCheckin.Size = New System.Drawing.Size(297, 24)
        Me.cmbTanggalCheckin.TabIndex = 80
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LabelControl10.Location = New System.Drawing.Point(20, 293)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl10.TabIndex = 81
        Me.LabelControl10.Text = "Tgl Check-In"
        '
        'dtTanggalPendapatan
        '
        Me.dtTanggalPendapatan.EditValue = Nothing
        Me.dtTanggalPendapatan.Location = New System.Drawing.Point(140, 414)
        Me.dtTanggalPendapatan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.dtTanggalPendapatan.Name = "dtTanggalPendapatan"
        Me.dtTanggalPendapatan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalPendapatan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalPendapatan.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalPendapatan.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalPendapatan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalPendapatan.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalPendapatan.Size = New System.Drawing.Size(297, 26)
        Me.dtTanggalPendapatan.TabIndex = 83
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(20, 417)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(63, 18)
        Me.LabelControl11.TabIndex = 84
        Me.LabelControl11.Text = "Tanggal "
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = Global.ZenneRix.My.Resources.Resources.person_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(261, 448)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(176, 48)
        Me.SimpleButton1.TabIndex = 85
        Me.SimpleButton1.Text = "Push ke Pendapatan"
        '
        'frmPengaturan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(456, 538)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.dtTanggalPendapatan)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.cmbTanggalCheckin)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cmbJamCheckin)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtAutoSync)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtAutoDownload)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.cmbServer)
        Me.Controls.Add(Me.LabelControl48)
        Me.Controls.Add(Me.btnCetakForm)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtPingTime)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPengaturan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Pengaturan Sistem"
        CType(Me.txtPingTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAutoDownload.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAutoSync.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJamCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTanggalCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalPendapatan.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalPendapatan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPingTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtServer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCetakForm As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmbServer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAutoDownload As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAutoSync As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJamCheckin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTanggalCheckin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtTanggalPendapatan As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
