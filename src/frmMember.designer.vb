<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMember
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
        Me.txtNamaMember = New DevExpress.XtraEditors.TextEdit()
        Me.btnSimpan = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbNationality = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKTPKitas = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbJenisKelamin = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.dtExpire = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDiskonMember = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKodeMember = New DevExpress.XtraEditors.TextEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHapus = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJumlahFreeCheckin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtJumlahCheckin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeNew = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCetakKartu = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPhoneWA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggalLahir = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtNamaMember.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNationality.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKTPKitas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbJenisKelamin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtExpire.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtExpire.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDiskonMember.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKodeMember.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahFreeCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJumlahCheckin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeNew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneWA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalLahir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggalLahir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNamaMember
        '
        Me.txtNamaMember.Location = New System.Drawing.Point(133, 100)
        Me.txtNamaMember.Name = "txtNamaMember"
        Me.txtNamaMember.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNamaMember.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNamaMember.Properties.Appearance.Options.UseFont = True
        Me.txtNamaMember.Properties.Appearance.Options.UseForeColor = True
        Me.txtNamaMember.Size = New System.Drawing.Size(296, 22)
        Me.txtNamaMember.TabIndex = 2
        Me.txtNamaMember.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'btnSimpan
        '
        Me.btnSimpan.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpan.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpan.Appearance.Options.UseFont = True
        Me.btnSimpan.Appearance.Options.UseForeColor = True
        Me.btnSimpan.Image = My.Resources.Resources.btnSave
        Me.btnSimpan.Location = New System.Drawing.Point(12, 247)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(86, 39)
        Me.btnSimpan.TabIndex = 15
        Me.btnSimpan.Text = "Simpan"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(12, 104)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 14)
        Me.LabelControl7.TabIndex = 46
        Me.LabelControl7.Text = "Nama Member"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.Location = New System.Drawing.Point(12, 292)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(857, 202)
        Me.GridData.TabIndex = 42
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.man_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 45
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(50, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(370, 14)
        Me.LabelControl2.TabIndex = 44
        Me.LabelControl2.Text = "Halaman ini digunakan oleh sales untuk menambahkan data Member"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(50, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(176, 17)
        Me.LabelControl1.TabIndex = 43
        Me.LabelControl1.Text = "Manajemen Data Member"
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(133, 72)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.ReadOnly = True
        Me.cmbAgent.Size = New System.Drawing.Size(296, 22)
        Me.cmbAgent.TabIndex = 1
        Me.cmbAgent.ToolTip = "Klik untuk memilih Agent"
        Me.cmbAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(12, 76)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 49
        Me.LabelControl5.Text = "Agent"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(133, 128)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtCompany.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtCompany.Properties.Appearance.Options.UseFont = True
        Me.txtCompany.Properties.Appearance.Options.UseForeColor = True
        Me.txtCompany.Size = New System.Drawing.Size(296, 22)
        Me.txtCompany.TabIndex = 3
        Me.txtCompany.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(12, 132)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 14)
        Me.LabelControl3.TabIndex = 51
        Me.LabelControl3.Text = "Company"
        '
        'cmbNationality
        '
        Me.cmbNationality.Location = New System.Drawing.Point(133, 186)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbNationality.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbNationality.Properties.Appearance.Options.UseFont = True
        Me.cmbNationality.Properties.Appearance.Options.UseForeColor = True
        Me.cmbNationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNationality.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbNationality.Size = New System.Drawing.Size(296, 22)
        Me.cmbNationality.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(12, 190)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(66, 14)
        Me.LabelControl4.TabIndex = 54
        Me.LabelControl4.Text = "Nationality"
        '
        'cmbStatus
        '
        Me.cmbStatus.Location = New System.Drawing.Point(133, 158)
        Me.cmbStatus.Name = "cmbStatus"
        Me.cmbStatus.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbStatus.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbStatus.Properties.Appearance.Options.UseFont = True
        Me.cmbStatus.Properties.Appearance.Options.UseForeColor = True
        Me.cmbStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbStatus.Properties.Items.AddRange(New Object() {"WNA Adult", "WNA Child", "WNI Adult", "WNI Child", "Guide", "FOC", "Infant"})
        Me.cmbStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbStatus.Size = New System.Drawing.Size(93, 22)
        Me.cmbStatus.TabIndex = 4
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(12, 162)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl6.TabIndex = 56
        Me.LabelControl6.Text = "Status"
        '
        'txtKTPKitas
        '
        Me.txtKTPKitas.Location = New System.Drawing.Point(573, 72)
        Me.txtKTPKitas.Name = "txtKTPKitas"
        Me.txtKTPKitas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtKTPKitas.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKTPKitas.Properties.Appearance.Options.UseFont = True
        Me.txtKTPKitas.Properties.Appearance.Options.UseForeColor = True
        Me.txtKTPKitas.Size = New System.Drawing.Size(296, 22)
        Me.txtKTPKitas.TabIndex = 8
        Me.txtKTPKitas.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(452, 76)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(92, 14)
        Me.LabelControl8.TabIndex = 57
        Me.LabelControl8.Text = "No. KTP / Kitas"
        '
        'cmbJenisKelamin
        '
        Me.cmbJenisKelamin.Location = New System.Drawing.Point(573, 101)
        Me.cmbJenisKelamin.Name = "cmbJenisKelamin"
        Me.cmbJenisKelamin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbJenisKelamin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbJenisKelamin.Properties.Appearance.Options.UseFont = True
        Me.cmbJenisKelamin.Properties.Appearance.Options.UseForeColor = True
        Me.cmbJenisKelamin.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbJenisKelamin.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbJenisKelamin.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbJenisKelamin.Size = New System.Drawing.Size(296, 22)
        Me.cmbJenisKelamin.TabIndex = 9
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(452, 105)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(81, 14)
        Me.LabelControl9.TabIndex = 60
        Me.LabelControl9.Text = "Jenis Kelamin"
        '
        'dtExpire
        '
        Me.dtExpire.EditValue = Nothing
        Me.dtExpire.Location = New System.Drawing.Point(573, 128)
        Me.dtExpire.Name = "dtExpire"
        Me.dtExpire.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtExpire.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtExpire.Properties.Appearance.Options.UseFont = True
        Me.dtExpire.Properties.Appearance.Options.UseForeColor = True
        Me.dtExpire.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtExpire.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtExpire.Size = New System.Drawing.Size(296, 22)
        Me.dtExpire.TabIndex = 10
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(452, 132)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(89, 14)
        Me.LabelControl10.TabIndex = 62
        Me.LabelControl10.Text = "Tanggal Expire"
        '
        'txtDiskonMember
        '
        Me.txtDiskonMember.EditValue = "0"
        Me.txtDiskonMember.Location = New System.Drawing.Point(573, 184)
        Me.txtDiskonMember.Name = "txtDiskonMember"
        Me.txtDiskonMember.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDiskonMember.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtDiskonMember.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDiskonMember.Properties.Appearance.Options.UseBackColor = True
        Me.txtDiskonMember.Properties.Appearance.Options.UseFont = True
        Me.txtDiskonMember.Properties.Appearance.Options.UseForeColor = True
        Me.txtDiskonMember.Size = New System.Drawing.Size(296, 22)
        Me.txtDiskonMember.TabIndex = 12
        Me.txtDiskonMember.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl12.Location = New System.Drawing.Point(452, 188)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(41, 14)
        Me.LabelControl12.TabIndex = 65
        Me.LabelControl12.Text = "Diskon"
        '
        'txtKodeMember
        '
        Me.txtKodeMember.EditValue = "M-00001"
        Me.txtKodeMember.Location = New System.Drawing.Point(698, 9)
        Me.txtKodeMember.Name = "txtKodeMember"
        Me.txtKodeMember.Properties.Appearance.BackColor = System.Drawing.Color.Black
        Me.txtKodeMember.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 30.0!)
        Me.txtKodeMember.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtKodeMember.Properties.Appearance.Options.UseBackColor = True
        Me.txtKodeMember.Properties.Appearance.Options.UseFont = True
        Me.txtKodeMember.Properties.Appearance.Options.UseForeColor = True
        Me.txtKodeMember.Size = New System.Drawing.Size(171, 54)
        Me.txtKodeMember.TabIndex = 67
        Me.txtKodeMember.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.Image = My.Resources.Resources.switch_on_icon
        Me.btnRefresh.Location = New System.Drawing.Point(104, 247)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(86, 39)
        Me.btnRefresh.TabIndex = 16
        Me.btnRefresh.Text = "Refresh"
        '
        'btnHapus
        '
        Me.btnHapus.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHapus.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnHapus.Appearance.Options.UseFont = True
        Me.btnHapus.Appearance.Options.UseForeColor = True
        Me.btnHapus.Image = My.Resources.Resources.btnDelete
        Me.btnHapus.Location = New System.Drawing.Point(196, 247)
        Me.btnHapus.Name = "btnHapus"
        Me.btnHapus.Size = New System.Drawing.Size(106, 39)
        Me.btnHapus.TabIndex = 17
        Me.btnHapus.Text = "Tidak Aktif"
        '
        'txtBarcode
        '
        Me.txtBarcode.Font = New System.Drawing.Font("Free 3 of 9 Extended", 72.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.Location = New System.Drawing.Point(414, 325)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(341, 80)
        Me.txtBarcode.TabIndex = 70
        Me.txtBarcode.Visible = False
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Appearance.Options.UseForeColor = True
        Me.btnDownload.Image = My.Resources.Resources.Printer_icon
        Me.btnDownload.Location = New System.Drawing.Point(309, 247)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(99, 39)
        Me.btnDownload.TabIndex = 18
        Me.btnDownload.Text = "Download"
        '
        'txtJumlahFreeCheckin
        '
        Me.txtJumlahFreeCheckin.EditValue = "10"
        Me.txtJumlahFreeCheckin.Location = New System.Drawing.Point(573, 212)
        Me.txtJumlahFreeCheckin.Name = "txtJumlahFreeCheckin"
        Me.txtJumlahFreeCheckin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahFreeCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtJumlahFreeCheckin.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahFreeCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahFreeCheckin.Size = New System.Drawing.Size(79, 22)
        Me.txtJumlahFreeCheckin.TabIndex = 13
        Me.txtJumlahFreeCheckin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(452, 216)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(106, 14)
        Me.LabelControl13.TabIndex = 73
        Me.LabelControl13.Text = "Min. Free Checkin"
        '
        'txtJumlahCheckin
        '
        Me.txtJumlahCheckin.Enabled = False
        Me.txtJumlahCheckin.Location = New System.Drawing.Point(824, 213)
        Me.txtJumlahCheckin.Name = "txtJumlahCheckin"
        Me.txtJumlahCheckin.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahCheckin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJumlahCheckin.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtJumlahCheckin.Properties.Appearance.Options.UseBackColor = True
        Me.txtJumlahCheckin.Properties.Appearance.Options.UseFont = True
        Me.txtJumlahCheckin.Properties.Appearance.Options.UseForeColor = True
        Me.txtJumlahCheckin.Properties.ReadOnly = True
        Me.txtJumlahCheckin.Size = New System.Drawing.Size(45, 22)
        Me.txtJumlahCheckin.TabIndex = 14
        Me.txtJumlahCheckin.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LabelControl14.Location = New System.Drawing.Point(698, 216)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(123, 14)
        Me.LabelControl14.TabIndex = 75
        Me.LabelControl14.Text = "Jum. Sudah Checkin"
        '
        'cmbTimeNew
        '
        Me.cmbTimeNew.Location = New System.Drawing.Point(573, 157)
        Me.cmbTimeNew.Name = "cmbTimeNew"
        Me.cmbTimeNew.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cmbTimeNew.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeNew.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeNew.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeNew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeNew.Size = New System.Drawing.Size(296, 22)
        Me.cmbTimeNew.TabIndex = 11
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(452, 161)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(69, 14)
        Me.LabelControl11.TabIndex = 169
        Me.LabelControl11.Text = "Trip Depart"
        '
        'btnCetakKartu
        '
        Me.btnCetakKartu.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCetakKartu.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCetakKartu.Appearance.Options.UseFont = True
        Me.btnCetakKartu.Appearance.Options.UseForeColor = True
        Me.btnCetakKartu.Image = My.Resources.Resources.Printer_icon_1
        Me.btnCetakKartu.Location = New System.Drawing.Point(414, 247)
        Me.btnCetakKartu.Name = "btnCetakKartu"
        Me.btnCetakKartu.Size = New System.Drawing.Size(119, 39)
        Me.btnCetakKartu.TabIndex = 19
        Me.btnCetakKartu.Text = "Cetak Kartu"
        '
        'txtPhoneWA
        '
        Me.txtPhoneWA.Location = New System.Drawing.Point(133, 214)
        Me.txtPhoneWA.Name = "txtPhoneWA"
        Me.txtPhoneWA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPhoneWA.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPhoneWA.Properties.Appearance.Options.UseFont = True
        Me.txtPhoneWA.Properties.Appearance.Options.UseForeColor = True
        Me.txtPhoneWA.Size = New System.Drawing.Size(296, 22)
        Me.txtPhoneWA.TabIndex = 7
        Me.txtPhoneWA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(12, 218)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(76, 14)
        Me.LabelControl15.TabIndex = 173
        Me.LabelControl15.Text = "Phone / WA"
        '
        'dtTanggalLahir
        '
        Me.dtTanggalLahir.EditValue = Nothing
        Me.dtTanggalLahir.Location = New System.Drawing.Point(309, 158)
        Me.dtTanggalLahir.Name = "dtTanggalLahir"
        Me.dtTanggalLahir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggalLahir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggalLahir.Properties.Appearance.Options.UseFont = True
        Me.dtTanggalLahir.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggalLahir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggalLahir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggalLahir.Size = New System.Drawing.Size(120, 22)
        Me.dtTanggalLahir.TabIndex = 5
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(235, 162)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(56, 14)
        Me.LabelControl16.TabIndex = 175
        Me.LabelControl16.Text = "Tgl. Lahir"
        '
        'frmMember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(885, 506)
        Me.Controls.Add(Me.dtTanggalLahir)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtPhoneWA)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.btnCetakKartu)
        Me.Controls.Add(Me.cmbTimeNew)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtJumlahCheckin)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtJumlahFreeCheckin)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.btnHapus)
        Me.Controls.Add(Me.txtKodeMember)
        Me.Controls.Add(Me.txtDiskonMember)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.dtExpire)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.cmbJenisKelamin)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtKTPKitas)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.cmbStatus)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.cmbNationality)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.cmbAgent)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtNamaMember)
        Me.Controls.Add(Me.btnSimpan)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.txtBarcode)
        Me.Name = "frmMember"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Data Member"
        CType(Me.txtNamaMember.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNationality.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKTPKitas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbJenisKelamin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtExpire.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtExpire.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDiskonMember.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKodeMember.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahFreeCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJumlahCheckin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeNew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneWA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalLahir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggalLahir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNamaMember As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSimpan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbNationality As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKTPKitas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbJenisKelamin As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtExpire As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDiskonMember As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKodeMember As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnHapus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBarcode As System.Windows.Forms.TextBox
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtJumlahFreeCheckin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtJumlahCheckin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTimeNew As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCetakKartu As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPhoneWA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtTanggalLahir As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
End Class
