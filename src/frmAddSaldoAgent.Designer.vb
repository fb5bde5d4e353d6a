<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddSaldoAgent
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
        Me.txtAgent = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelp = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlamat = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTypeBayar = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtNominal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl51 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtPersentaseDiskon = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNote = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSimpan = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dtTanggal = New DevExpress.XtraEditors.DateEdit()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlamat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTypeBayar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNominal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.txtPersentaseDiskon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTanggal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(6, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(44, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(292, 14)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Isi form dibawah ini untuk menambahkan saldo Agent"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(44, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(169, 17)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Tambahkan Saldo Agent"
        '
        'txtAgent
        '
        Me.txtAgent.Location = New System.Drawing.Point(118, 25)
        Me.txtAgent.Name = "txtAgent"
        Me.txtAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAgent.Properties.Appearance.Options.UseFont = True
        Me.txtAgent.Properties.Appearance.Options.UseForeColor = True
        Me.txtAgent.Properties.ReadOnly = True
        Me.txtAgent.Size = New System.Drawing.Size(186, 22)
        Me.txtAgent.TabIndex = 1
        Me.txtAgent.ToolTip = "Klik untuk memilih Agent"
        Me.txtAgent.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(24, 29)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 27
        Me.LabelControl5.Text = "Agent"
        '
        'txtTelp
        '
        Me.txtTelp.Location = New System.Drawing.Point(426, 51)
        Me.txtTelp.Name = "txtTelp"
        Me.txtTelp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtTelp.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtTelp.Properties.Appearance.Options.UseFont = True
        Me.txtTelp.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelp.Properties.ReadOnly = True
        Me.txtTelp.Size = New System.Drawing.Size(172, 22)
        Me.txtTelp.TabIndex = 4
        Me.txtTelp.ToolTip = "Klik untuk memilih Agent"
        Me.txtTelp.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(325, 55)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl4.TabIndex = 33
        Me.LabelControl4.Text = "Telp / WA"
        '
        'txtAlamat
        '
        Me.txtAlamat.Location = New System.Drawing.Point(118, 51)
        Me.txtAlamat.Name = "txtAlamat"
        Me.txtAlamat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtAlamat.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtAlamat.Properties.Appearance.Options.UseFont = True
        Me.txtAlamat.Properties.Appearance.Options.UseForeColor = True
        Me.txtAlamat.Properties.ReadOnly = True
        Me.txtAlamat.Size = New System.Drawing.Size(186, 22)
        Me.txtAlamat.TabIndex = 3
        Me.txtAlamat.ToolTip = "Klik untuk memilih Agent"
        Me.txtAlamat.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(24, 55)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(43, 14)
        Me.LabelControl6.TabIndex = 31
        Me.LabelControl6.Text = "Alamat"
        '
        'cmbTypeBayar
        '
        Me.cmbTypeBayar.Location = New System.Drawing.Point(118, 101)
        Me.cmbTypeBayar.Name = "cmbTypeBayar"
        Me.cmbTypeBayar.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTypeBayar.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTypeBayar.Properties.Appearance.Options.UseFont = True
        Me.cmbTypeBayar.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTypeBayar.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTypeBayar.Properties.Items.AddRange(New Object() {"Cash", "BANK BCA", "BANK BRI"})
        Me.cmbTypeBayar.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTypeBayar.Size = New System.Drawing.Size(186, 22)
        Me.cmbTypeBayar.TabIndex = 5
        '
        'txtNominal
        '
        Me.txtNominal.Location = New System.Drawing.Point(426, 101)
        Me.txtNominal.Name = "txtNominal"
        Me.txtNominal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNominal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNominal.Properties.Appearance.Options.UseFont = True
        Me.txtNominal.Properties.Appearance.Options.UseForeColor = True
        Me.txtNominal.Size = New System.Drawing.Size(172, 22)
        Me.txtNominal.TabIndex = 6
        Me.txtNominal.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl51.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl51.Location = New System.Drawing.Point(24, 105)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(63, 14)
        Me.LabelControl51.TabIndex = 60
        Me.LabelControl51.Text = "Tipe Bayar"
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl46.Location = New System.Drawing.Point(325, 104)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(95, 16)
        Me.LabelControl46.TabIndex = 63
        Me.LabelControl46.Text = "Nominal (Rp.)"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(6, 63)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(618, 300)
        Me.XtraTabControl1.TabIndex = 64
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.txtPersentaseDiskon)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl8)
        Me.XtraTabPage1.Controls.Add(Me.txtNote)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl7)
        Me.XtraTabPage1.Controls.Add(Me.btnSimpan)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl3)
        Me.XtraTabPage1.Controls.Add(Me.dtTanggal)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl46)
        Me.XtraTabPage1.Controls.Add(Me.cmbTypeBayar)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl5)
        Me.XtraTabPage1.Controls.Add(Me.txtNominal)
        Me.XtraTabPage1.Controls.Add(Me.txtAgent)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl51)
        Me.XtraTabPage1.Controls.Add(Me.txtTelp)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl6)
        Me.XtraTabPage1.Controls.Add(Me.LabelControl4)
        Me.XtraTabPage1.Controls.Add(Me.txtAlamat)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(612, 272)
        Me.XtraTabPage1.Text = "Topup Form"
        '
        'txtPersentaseDiskon
        '
        Me.txtPersentaseDiskon.EditValue = "10"
        Me.txtPersentaseDiskon.Location = New System.Drawing.Point(118, 172)
        Me.txtPersentaseDiskon.Name = "txtPersentaseDiskon"
        Me.txtPersentaseDiskon.Properties.Appearance.BackColor = System.Drawing.Color.Khaki
        Me.txtPersentaseDiskon.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtPersentaseDiskon.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtPersentaseDiskon.Properties.Appearance.Options.UseBackColor = True
        Me.txtPersentaseDiskon.Properties.Appearance.Options.UseFont = True
        Me.txtPersentaseDiskon.Properties.Appearance.Options.UseForeColor = True
        Me.txtPersentaseDiskon.Size = New System.Drawing.Size(480, 22)
        Me.txtPersentaseDiskon.TabIndex = 8
        Me.txtPersentaseDiskon.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(24, 176)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(82, 14)
        Me.LabelControl8.TabIndex = 70
        Me.LabelControl8.Text = "Discount (%)"
        '
        'txtNote
        '
        Me.txtNote.EditValue = "SALDO MASUK"
        Me.txtNote.Location = New System.Drawing.Point(118, 144)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtNote.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtNote.Properties.Appearance.Options.UseFont = True
        Me.txtNote.Properties.Appearance.Options.UseForeColor = True
        Me.txtNote.Size = New System.Drawing.Size(480, 22)
        Me.txtNote.TabIndex = 7
        Me.txtNote.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(24, 148)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl7.TabIndex = 68
        Me.LabelControl7.Text = "Note"
        '
        'btnSimpan
        '
        Me.btnSimpan.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSimpan.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpan.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpan.Appearance.Options.UseFont = True
        Me.btnSimpan.Appearance.Options.UseForeColor = True
        Me.btnSimpan.Image = Global.ZenneRix.My.Resources.Resources.Actions_document_open_icon
        Me.btnSimpan.Location = New System.Drawing.Point(232, 216)
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(145, 39)
        Me.btnSimpan.TabIndex = 9
        Me.btnSimpan.Text = "Toupup Saldo"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(325, 27)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 14)
        Me.LabelControl3.TabIndex = 66
        Me.LabelControl3.Text = "Tanggal Topup"
        '
        'dtTanggal
        '
        Me.dtTanggal.EditValue = Nothing
        Me.dtTanggal.Location = New System.Drawing.Point(426, 23)
        Me.dtTanggal.Name = "dtTanggal"
        Me.dtTanggal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtTanggal.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtTanggal.Properties.Appearance.Options.UseFont = True
        Me.dtTanggal.Properties.Appearance.Options.UseForeColor = True
        Me.dtTanggal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtTanggal.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtTanggal.Size = New System.Drawing.Size(172, 22)
        Me.dtTanggal.TabIndex = 2
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridData)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(612, 272)
        Me.XtraTabPage2.Text = "History"
        '
        'GridData
        '
        Me.GridData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridData.Location = New System.Drawing.Point(0, 0)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(612, 272)
        Me.GridData.TabIndex = 35
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'frmAddSaldoAgent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 374)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmAddSaldoAgent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Topup Saldo Agent"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlamat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTypeBayar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNominal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.txtPersentaseDiskon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNote.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggal.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTanggal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTelp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAlamat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTypeBayar As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtNominal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl51 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtTanggal As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnSimpan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtNote As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPersentaseDiskon As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
