<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLaporanDownPayment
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
        Me.lblDownPayment = New DevExpress.XtraEditors.LabelControl()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbTimeDepartFilter = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepartFilterAkhir = New DevExpress.XtraEditors.DateEdit()
        Me.CKAll = New DevExpress.XtraEditors.CheckEdit()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtDebetCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtKreditCash = New DevExpress.XtraEditors.TextEdit()
        Me.txtSisaBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtDebetBCA = New DevExpress.XtraEditors.TextEdit()
        Me.txtKreditBCA = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtDebetBRI = New DevExpress.XtraEditors.TextEdit()
        Me.txtKreditBRI = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDebetCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKreditCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDebetBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKreditBCA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDebetBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKreditBRI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 16)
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
        Me.LabelControl2.Location = New System.Drawing.Point(50, 34)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(546, 14)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Form ini digunakan oleh Reservasi untuk melihat jumlah uang yang masih dipegang (" & _
            "Down Payment)"
        '
        'lblDownPayment
        '
        Me.lblDownPayment.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblDownPayment.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblDownPayment.Location = New System.Drawing.Point(50, 15)
        Me.lblDownPayment.Name = "lblDownPayment"
        Me.lblDownPayment.Size = New System.Drawing.Size(206, 17)
        Me.lblDownPayment.TabIndex = 4
        Me.lblDownPayment.Text = "Form Laporan Down Payment"
        '
        'GridData
        '
        Me.GridData.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridData.Location = New System.Drawing.Point(13, 110)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(918, 423)
        Me.GridData.TabIndex = 7
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        Me.GridView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton3.Location = New System.Drawing.Point(492, 65)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(86, 39)
        Me.SimpleButton3.TabIndex = 24
        Me.SimpleButton3.Text = "Refresh"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.News_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(584, 65)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(78, 39)
        Me.SimpleButton6.TabIndex = 30
        Me.SimpleButton6.Text = "Excel"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(13, 568)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl3.TabIndex = 31
        Me.LabelControl3.Text = "Kredit"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl4.Location = New System.Drawing.Point(13, 591)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl4.TabIndex = 32
        Me.LabelControl4.Text = "Debet"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(14, 614)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl5.TabIndex = 33
        Me.LabelControl5.Text = "Sisa "
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(77, 591)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl6.TabIndex = 34
        Me.LabelControl6.Text = ":"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(77, 568)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl7.TabIndex = 34
        Me.LabelControl7.Text = ":"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(77, 614)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl8.TabIndex = 35
        Me.LabelControl8.Text = ":"
        '
        'LabelControl18
        '
        Me.LabelControl18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl18.Location = New System.Drawing.Point(13, 546)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(68, 14)
        Me.LabelControl18.TabIndex = 48
        Me.LabelControl18.Text = "Detail Cash"
        '
        'cmbTimeDepartFilter
        '
        Me.cmbTimeDepartFilter.Location = New System.Drawing.Point(356, 82)
        Me.cmbTimeDepartFilter.Name = "cmbTimeDepartFilter"
        Me.cmbTimeDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTimeDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.cmbTimeDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTimeDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTimeDepartFilter.Properties.Items.AddRange(New Object() {"All", "08:30", "09:30", "12:30", "13:30", "16:00", "17:00"})
        Me.cmbTimeDepartFilter.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbTimeDepartFilter.Size = New System.Drawing.Size(76, 22)
        Me.cmbTimeDepartFilter.TabIndex = 56
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(322, 86)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl1.TabIndex = 55
        Me.LabelControl1.Text = "Time"
        '
        'dtDateDepartFilterAkhir
        '
        Me.dtDateDepartFilterAkhir.EditValue = Nothing
        Me.dtDateDepartFilterAkhir.Location = New System.Drawing.Point(197, 82)
        Me.dtDateDepartFilterAkhir.Name = "dtDateDepartFilterAkhir"
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilterAkhir.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilterAkhir.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilterAkhir.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilterAkhir.Size = New System.Drawing.Size(120, 22)
        Me.dtDateDepartFilterAkhir.TabIndex = 54
        '
        'CKAll
        '
        Me.CKAll.EditValue = True
        Me.CKAll.Location = New System.Drawing.Point(438, 83)
        Me.CKAll.Name = "CKAll"
        Me.CKAll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKAll.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.CKAll.Properties.Appearance.Options.UseFont = True
        Me.CKAll.Properties.Appearance.Options.UseForeColor = True
        Me.CKAll.Properties.Caption = "All"
        Me.CKAll.Size = New System.Drawing.Size(49, 21)
        Me.CKAll.TabIndex = 50
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(50, 82)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(121, 22)
        Me.dtDateDepartFilter.TabIndex = 53
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(177, 86)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(14, 14)
        Me.LabelControl9.TabIndex = 52
        Me.LabelControl9.Text = "to"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(12, 86)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 51
        Me.LabelControl19.Text = "Date"
        '
        'txtSisaCash
        '
        Me.txtSisaCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaCash.Location = New System.Drawing.Point(91, 612)
        Me.txtSisaCash.Name = "txtSisaCash"
        Me.txtSisaCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaCash.Properties.Appearance.Options.UseFont = True
        Me.txtSisaCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaCash.Size = New System.Drawing.Size(132, 22)
        Me.txtSisaCash.TabIndex = 81
        Me.txtSisaCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtDebetCash
        '
        Me.txtDebetCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDebetCash.Location = New System.Drawing.Point(91, 588)
        Me.txtDebetCash.Name = "txtDebetCash"
        Me.txtDebetCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDebetCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebetCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDebetCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtDebetCash.Properties.Appearance.Options.UseFont = True
        Me.txtDebetCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtDebetCash.Size = New System.Drawing.Size(132, 22)
        Me.txtDebetCash.TabIndex = 80
        Me.txtDebetCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtKreditCash
        '
        Me.txtKreditCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKreditCash.Location = New System.Drawing.Point(91, 564)
        Me.txtKreditCash.Name = "txtKreditCash"
        Me.txtKreditCash.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKreditCash.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKreditCash.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtKreditCash.Properties.Appearance.Options.UseBackColor = True
        Me.txtKreditCash.Properties.Appearance.Options.UseFont = True
        Me.txtKreditCash.Properties.Appearance.Options.UseForeColor = True
        Me.txtKreditCash.Size = New System.Drawing.Size(132, 22)
        Me.txtKreditCash.TabIndex = 79
        Me.txtKreditCash.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtSisaBCA
        '
        Me.txtSisaBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaBCA.Location = New System.Drawing.Point(355, 612)
        Me.txtSisaBCA.Name = "txtSisaBCA"
        Me.txtSisaBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaBCA.Properties.Appearance.Options.UseFont = True
        Me.txtSisaBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaBCA.Size = New System.Drawing.Size(132, 22)
        Me.txtSisaBCA.TabIndex = 91
        Me.txtSisaBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtDebetBCA
        '
        Me.txtDebetBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDebetBCA.Location = New System.Drawing.Point(355, 588)
        Me.txtDebetBCA.Name = "txtDebetBCA"
        Me.txtDebetBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDebetBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebetBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDebetBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtDebetBCA.Properties.Appearance.Options.UseFont = True
        Me.txtDebetBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtDebetBCA.Size = New System.Drawing.Size(132, 22)
        Me.txtDebetBCA.TabIndex = 90
        Me.txtDebetBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtKreditBCA
        '
        Me.txtKreditBCA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKreditBCA.Location = New System.Drawing.Point(355, 564)
        Me.txtKreditBCA.Name = "txtKreditBCA"
        Me.txtKreditBCA.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKreditBCA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKreditBCA.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtKreditBCA.Properties.Appearance.Options.UseBackColor = True
        Me.txtKreditBCA.Properties.Appearance.Options.UseFont = True
        Me.txtKreditBCA.Properties.Appearance.Options.UseForeColor = True
        Me.txtKreditBCA.Size = New System.Drawing.Size(132, 22)
        Me.txtKreditBCA.TabIndex = 89
        Me.txtKreditBCA.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(277, 546)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(65, 14)
        Me.LabelControl10.TabIndex = 88
        Me.LabelControl10.Text = "Detail BCA"
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(341, 614)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl11.TabIndex = 87
        Me.LabelControl11.Text = ":"
        '
        'LabelControl12
        '
        Me.LabelControl12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(341, 568)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl12.TabIndex = 85
        Me.LabelControl12.Text = ":"
        '
        'LabelControl13
        '
        Me.LabelControl13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(341, 591)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl13.TabIndex = 86
        Me.LabelControl13.Text = ":"
        '
        'LabelControl14
        '
        Me.LabelControl14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl14.Location = New System.Drawing.Point(278, 614)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl14.TabIndex = 84
        Me.LabelControl14.Text = "Sisa "
        '
        'LabelControl15
        '
        Me.LabelControl15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(277, 591)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl15.TabIndex = 83
        Me.LabelControl15.Text = "Debet"
        '
        'LabelControl16
        '
        Me.LabelControl16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(277, 568)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl16.TabIndex = 82
        Me.LabelControl16.Text = "Kredit"
        '
        'txtSisaBRI
        '
        Me.txtSisaBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSisaBRI.Location = New System.Drawing.Point(619, 612)
        Me.txtSisaBRI.Name = "txtSisaBRI"
        Me.txtSisaBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSisaBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtSisaBRI.Properties.Appearance.Options.UseFont = True
        Me.txtSisaBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaBRI.Size = New System.Drawing.Size(132, 22)
        Me.txtSisaBRI.TabIndex = 101
        Me.txtSisaBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtDebetBRI
        '
        Me.txtDebetBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtDebetBRI.Location = New System.Drawing.Point(619, 588)
        Me.txtDebetBRI.Name = "txtDebetBRI"
        Me.txtDebetBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDebetBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDebetBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtDebetBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtDebetBRI.Properties.Appearance.Options.UseFont = True
        Me.txtDebetBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtDebetBRI.Size = New System.Drawing.Size(132, 22)
        Me.txtDebetBRI.TabIndex = 100
        Me.txtDebetBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'txtKreditBRI
        '
        Me.txtKreditBRI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtKreditBRI.Location = New System.Drawing.Point(619, 564)
        Me.txtKreditBRI.Name = "txtKreditBRI"
        Me.txtKreditBRI.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtKreditBRI.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKreditBRI.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtKreditBRI.Properties.Appearance.Options.UseBackColor = True
        Me.txtKreditBRI.Properties.Appearance.Options.UseFont = True
        Me.txtKreditBRI.Properties.Appearance.Options.UseForeColor = True
        Me.txtKreditBRI.Size = New System.Drawing.Size(132, 22)
        Me.txtKreditBRI.TabIndex = 99
        Me.txtKreditBRI.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl17
        '
        Me.LabelControl17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl17.Location = New System.Drawing.Point(541, 546)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(61, 14)
        Me.LabelControl17.TabIndex = 98
        Me.LabelControl17.Text = "Detail BRI"
        '
        'LabelControl20
        '
        Me.LabelControl20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl20.Location = New System.Drawing.Point(605, 614)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl20.TabIndex = 97
        Me.LabelControl20.Text = ":"
        '
        'LabelControl21
        '
        Me.LabelControl21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl21.Location = New System.Drawing.Point(605, 568)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl21.TabIndex = 95
        Me.LabelControl21.Text = ":"
        '
        'LabelControl22
        '
        Me.LabelControl22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl22.Location = New System.Drawing.Point(605, 591)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(4, 14)
        Me.LabelControl22.TabIndex = 96
        Me.LabelControl22.Text = ":"
        '
        'LabelControl23
        '
        Me.LabelControl23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl23.Location = New System.Drawing.Point(542, 614)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(28, 14)
        Me.LabelControl23.TabIndex = 94
        Me.LabelControl23.Text = "Sisa "
        '
        'LabelControl24
        '
        Me.LabelControl24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl24.Location = New System.Drawing.Point(541, 591)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl24.TabIndex = 93
        Me.LabelControl24.Text = "Debet"
        '
        'LabelControl25
        '
        Me.LabelControl25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl25.Location = New System.Drawing.Point(541, 568)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl25.TabIndex = 92
        Me.LabelControl25.Text = "Kredit"
        '
        'frmLaporanDownPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 643)
        Me.Controls.Add(Me.txtSisaBRI)
        Me.Controls.Add(Me.txtDebetBRI)
        Me.Controls.Add(Me.txtKreditBRI)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.txtSisaBCA)
        Me.Controls.Add(Me.txtDebetBCA)
        Me.Controls.Add(Me.txtKreditBCA)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtSisaCash)
        Me.Controls.Add(Me.txtDebetCash)
        Me.Controls.Add(Me.txtKreditCash)
        Me.Controls.Add(Me.cmbTimeDepartFilter)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.dtDateDepartFilterAkhir)
        Me.Controls.Add(Me.CKAll)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblDownPayment)
        Me.Name = "frmLaporanDownPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SoldeZo Reservation System | Laporan Downpayment"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTimeDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilterAkhir.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CKAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDebetCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKreditCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDebetBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKreditBCA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDebetBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKreditBRI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDownPayment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTimeDepartFilter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepartFilterAkhir As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CKAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDebetCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKreditCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSisaBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDebetBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKreditBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDebetBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKreditBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
End Class
