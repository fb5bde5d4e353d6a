<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectPrice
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
        Me.txtLembonganAdultOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLembonganAdultReturn = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLembonganChildReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtLembonganChildOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBaliChildReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtBaliChildOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBaliAdultReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtBaliAdultOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDomestikChildReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtDomestikChildOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDomestikAdultReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtDomestikAdultOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKitasChildReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtKitasChildOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtKitasAdultReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtKitasAdultOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAChildIncludeReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtWNAChildIncludeOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAAdultIncludeReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtWNAAdultIncludeOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAChildOTReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtWNAChildOTOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtWNAAdultOTReturn = New DevExpress.XtraEditors.TextEdit()
        Me.txtWNAAdultOTOW = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtLembonganAdultOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLembonganAdultReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLembonganChildReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLembonganChildOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaliChildReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaliChildOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaliAdultReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaliAdultOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomestikChildReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomestikChildOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomestikAdultReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomestikAdultOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKitasChildReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKitasChildOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKitasAdultReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKitasAdultOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAChildIncludeReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAChildIncludeOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAAdultIncludeReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAAdultIncludeOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAChildOTReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAChildOTOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAAdultOTReturn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWNAAdultOTOW.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtLembonganAdultOW
        '
        Me.txtLembonganAdultOW.Location = New System.Drawing.Point(192, 113)
        Me.txtLembonganAdultOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLembonganAdultOW.Name = "txtLembonganAdultOW"
        Me.txtLembonganAdultOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLembonganAdultOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLembonganAdultOW.Properties.Appearance.Options.UseFont = True
        Me.txtLembonganAdultOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtLembonganAdultOW.Properties.ReadOnly = True
        Me.txtLembonganAdultOW.Size = New System.Drawing.Size(115, 28)
        Me.txtLembonganAdultOW.TabIndex = 46
        Me.txtLembonganAdultOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl7.Location = New System.Drawing.Point(30, 117)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(128, 18)
        Me.LabelControl7.TabIndex = 45
        Me.LabelControl7.Text = "Lembongan Adult"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(17, 25)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 44
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(61, 47)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(357, 18)
        Me.LabelControl2.TabIndex = 43
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melihat harga Tiket Direct"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(61, 24)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(98, 21)
        Me.LabelControl1.TabIndex = 42
        Me.LabelControl1.Text = "Direct Price"
        '
        'txtLembonganAdultReturn
        '
        Me.txtLembonganAdultReturn.Location = New System.Drawing.Point(313, 114)
        Me.txtLembonganAdultReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLembonganAdultReturn.Name = "txtLembonganAdultReturn"
        Me.txtLembonganAdultReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLembonganAdultReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLembonganAdultReturn.Properties.Appearance.Options.UseFont = True
        Me.txtLembonganAdultReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtLembonganAdultReturn.Properties.ReadOnly = True
        Me.txtLembonganAdultReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtLembonganAdultReturn.TabIndex = 47
        Me.txtLembonganAdultReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl3.Location = New System.Drawing.Point(192, 84)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(70, 21)
        Me.LabelControl3.TabIndex = 48
        Me.LabelControl3.Text = "Oneway"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl4.Location = New System.Drawing.Point(313, 85)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(58, 21)
        Me.LabelControl4.TabIndex = 49
        Me.LabelControl4.Text = "Return"
        '
        'txtLembonganChildReturn
        '
        Me.txtLembonganChildReturn.Location = New System.Drawing.Point(313, 150)
        Me.txtLembonganChildReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLembonganChildReturn.Name = "txtLembonganChildReturn"
        Me.txtLembonganChildReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLembonganChildReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLembonganChildReturn.Properties.Appearance.Options.UseFont = True
        Me.txtLembonganChildReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtLembonganChildReturn.Properties.ReadOnly = True
        Me.txtLembonganChildReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtLembonganChildReturn.TabIndex = 52
        Me.txtLembonganChildReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtLembonganChildOW
        '
        Me.txtLembonganChildOW.Location = New System.Drawing.Point(192, 149)
        Me.txtLembonganChildOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLembonganChildOW.Name = "txtLembonganChildOW"
        Me.txtLembonganChildOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLembonganChildOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtLembonganChildOW.Properties.Appearance.Options.UseFont = True
        Me.txtLembonganChildOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtLembonganChildOW.Properties.ReadOnly = True
        Me.txtLembonganChildOW.Size = New System.Drawing.Size(115, 28)
        Me.txtLembonganChildOW.TabIndex = 51
        Me.txtLembonganChildOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(30, 153)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(127, 18)
        Me.LabelControl5.TabIndex = 50
        Me.LabelControl5.Text = "Lembongan Child"
        '
        'txtBaliChildReturn
        '
        Me.txtBaliChildReturn.Location = New System.Drawing.Point(313, 239)
        Me.txtBaliChildReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBaliChildReturn.Name = "txtBaliChildReturn"
        Me.txtBaliChildReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBaliChildReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaliChildReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBaliChildReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtBaliChildReturn.Properties.Appearance.Options.UseFont = True
        Me.txtBaliChildReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtBaliChildReturn.Properties.ReadOnly = True
        Me.txtBaliChildReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtBaliChildReturn.TabIndex = 58
        Me.txtBaliChildReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtBaliChildOW
        '
        Me.txtBaliChildOW.Location = New System.Drawing.Point(192, 238)
        Me.txtBaliChildOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBaliChildOW.Name = "txtBaliChildOW"
        Me.txtBaliChildOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBaliChildOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaliChildOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBaliChildOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtBaliChildOW.Properties.Appearance.Options.UseFont = True
        Me.txtBaliChildOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtBaliChildOW.Properties.ReadOnly = True
        Me.txtBaliChildOW.Size = New System.Drawing.Size(115, 28)
        Me.txtBaliChildOW.TabIndex = 57
        Me.txtBaliChildOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl6.Location = New System.Drawing.Point(30, 242)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(71, 18)
        Me.LabelControl6.TabIndex = 56
        Me.LabelControl6.Text = "Bali Child"
        '
        'txtBaliAdultReturn
        '
        Me.txtBaliAdultReturn.Location = New System.Drawing.Point(313, 203)
        Me.txtBaliAdultReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBaliAdultReturn.Name = "txtBaliAdultReturn"
        Me.txtBaliAdultReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBaliAdultReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaliAdultReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBaliAdultReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtBaliAdultReturn.Properties.Appearance.Options.UseFont = True
        Me.txtBaliAdultReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtBaliAdultReturn.Properties.ReadOnly = True
        Me.txtBaliAdultReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtBaliAdultReturn.TabIndex = 55
        Me.txtBaliAdultReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtBaliAdultOW
        '
        Me.txtBaliAdultOW.Location = New System.Drawing.Point(192, 202)
        Me.txtBaliAdultOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtBaliAdultOW.Name = "txtBaliAdultOW"
        Me.txtBaliAdultOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBaliAdultOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBaliAdultOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtBaliAdultOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtBaliAdultOW.Properties.Appearance.Options.UseFont = True
        Me.txtBaliAdultOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtBaliAdultOW.Properties.ReadOnly = True
        Me.txtBaliAdultOW.Size = New System.Drawing.Size(115, 28)
        Me.txtBaliAdultOW.TabIndex = 54
        Me.txtBaliAdultOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl8.Location = New System.Drawing.Point(30, 206)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl8.TabIndex = 53
        Me.LabelControl8.Text = "Bali Adult"
        '
        'txtDomestikChildReturn
        '
        Me.txtDomestikChildReturn.Location = New System.Drawing.Point(313, 409)
        Me.txtDomestikChildReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomestikChildReturn.Name = "txtDomestikChildReturn"
        Me.txtDomestikChildReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDomestikChildReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomestikChildReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDomestikChildReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtDomestikChildReturn.Properties.Appearance.Options.UseFont = True
        Me.txtDomestikChildReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtDomestikChildReturn.Properties.ReadOnly = True
        Me.txtDomestikChildReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtDomestikChildReturn.TabIndex = 64
        Me.txtDomestikChildReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtDomestikChildOW
        '
        Me.txtDomestikChildOW.Location = New System.Drawing.Point(192, 408)
        Me.txtDomestikChildOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomestikChildOW.Name = "txtDomestikChildOW"
        Me.txtDomestikChildOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDomestikChildOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomestikChildOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDomestikChildOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtDomestikChildOW.Properties.Appearance.Options.UseFont = True
        Me.txtDomestikChildOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtDomestikChildOW.Properties.ReadOnly = True
        Me.txtDomestikChildOW.Size = New System.Drawing.Size(115, 28)
        Me.txtDomestikChildOW.TabIndex = 63
        Me.txtDomestikChildOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(30, 412)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(102, 18)
        Me.LabelControl9.TabIndex = 62
        Me.LabelControl9.Text = "WNI Child OT"
        '
        'txtDomestikAdultReturn
        '
        Me.txtDomestikAdultReturn.Location = New System.Drawing.Point(313, 373)
        Me.txtDomestikAdultReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomestikAdultReturn.Name = "txtDomestikAdultReturn"
        Me.txtDomestikAdultReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDomestikAdultReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomestikAdultReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDomestikAdultReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtDomestikAdultReturn.Properties.Appearance.Options.UseFont = True
        Me.txtDomestikAdultReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtDomestikAdultReturn.Properties.ReadOnly = True
        Me.txtDomestikAdultReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtDomestikAdultReturn.TabIndex = 61
        Me.txtDomestikAdultReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtDomestikAdultOW
        '
        Me.txtDomestikAdultOW.Location = New System.Drawing.Point(192, 372)
        Me.txtDomestikAdultOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtDomestikAdultOW.Name = "txtDomestikAdultOW"
        Me.txtDomestikAdultOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDomestikAdultOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDomestikAdultOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtDomestikAdultOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtDomestikAdultOW.Properties.Appearance.Options.UseFont = True
        Me.txtDomestikAdultOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtDomestikAdultOW.Properties.ReadOnly = True
        Me.txtDomestikAdultOW.Size = New System.Drawing.Size(115, 28)
        Me.txtDomestikAdultOW.TabIndex = 60
        Me.txtDomestikAdultOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl10.Location = New System.Drawing.Point(30, 376)
        Me.LabelControl10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(103, 18)
        Me.LabelControl10.TabIndex = 59
        Me.LabelControl10.Text = "WNI Adult OT"
        '
        'txtKitasChildReturn
        '
        Me.txtKitasChildReturn.Location = New System.Drawing.Point(313, 324)
        Me.txtKitasChildReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKitasChildReturn.Name = "txtKitasChildReturn"
        Me.txtKitasChildReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKitasChildReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKitasChildReturn.Properties.Appearance.Options.UseFont = True
        Me.txtKitasChildReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtKitasChildReturn.Properties.ReadOnly = True
        Me.txtKitasChildReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtKitasChildReturn.TabIndex = 70
        Me.txtKitasChildReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtKitasChildOW
        '
        Me.txtKitasChildOW.Location = New System.Drawing.Point(192, 323)
        Me.txtKitasChildOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKitasChildOW.Name = "txtKitasChildOW"
        Me.txtKitasChildOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKitasChildOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKitasChildOW.Properties.Appearance.Options.UseFont = True
        Me.txtKitasChildOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtKitasChildOW.Properties.ReadOnly = True
        Me.txtKitasChildOW.Size = New System.Drawing.Size(115, 28)
        Me.txtKitasChildOW.TabIndex = 69
        Me.txtKitasChildOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl11.Location = New System.Drawing.Point(30, 327)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl11.TabIndex = 68
        Me.LabelControl11.Text = "Kitas Child"
        '
        'txtKitasAdultReturn
        '
        Me.txtKitasAdultReturn.Location = New System.Drawing.Point(313, 288)
        Me.txtKitasAdultReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKitasAdultReturn.Name = "txtKitasAdultReturn"
        Me.txtKitasAdultReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKitasAdultReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKitasAdultReturn.Properties.Appearance.Options.UseFont = True
        Me.txtKitasAdultReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtKitasAdultReturn.Properties.ReadOnly = True
        Me.txtKitasAdultReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtKitasAdultReturn.TabIndex = 67
        Me.txtKitasAdultReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtKitasAdultOW
        '
        Me.txtKitasAdultOW.Location = New System.Drawing.Point(192, 287)
        Me.txtKitasAdultOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtKitasAdultOW.Name = "txtKitasAdultOW"
        Me.txtKitasAdultOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKitasAdultOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtKitasAdultOW.Properties.Appearance.Options.UseFont = True
        Me.txtKitasAdultOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtKitasAdultOW.Properties.ReadOnly = True
        Me.txtKitasAdultOW.Size = New System.Drawing.Size(115, 28)
        Me.txtKitasAdultOW.TabIndex = 66
        Me.txtKitasAdultOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl12.Location = New System.Drawing.Point(30, 291)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl12.TabIndex = 65
        Me.LabelControl12.Text = "Kitas Adult"
        '
        'txtWNAChildIncludeReturn
        '
        Me.txtWNAChildIncludeReturn.Location = New System.Drawing.Point(313, 499)
        Me.txtWNAChildIncludeReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAChildIncludeReturn.Name = "txtWNAChildIncludeReturn"
        Me.txtWNAChildIncludeReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAChildIncludeReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAChildIncludeReturn.Properties.Appearance.Options.UseFont = True
        Me.txtWNAChildIncludeReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAChildIncludeReturn.Properties.ReadOnly = True
        Me.txtWNAChildIncludeReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAChildIncludeReturn.TabIndex = 76
        Me.txtWNAChildIncludeReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtWNAChildIncludeOW
        '
        Me.txtWNAChildIncludeOW.Location = New System.Drawing.Point(192, 498)
        Me.txtWNAChildIncludeOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAChildIncludeOW.Name = "txtWNAChildIncludeOW"
        Me.txtWNAChildIncludeOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAChildIncludeOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAChildIncludeOW.Properties.Appearance.Options.UseFont = True
        Me.txtWNAChildIncludeOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAChildIncludeOW.Properties.ReadOnly = True
        Me.txtWNAChildIncludeOW.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAChildIncludeOW.TabIndex = 75
        Me.txtWNAChildIncludeOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl13.Location = New System.Drawing.Point(30, 502)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(139, 18)
        Me.LabelControl13.TabIndex = 74
        Me.LabelControl13.Text = "WNA Child Include" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtWNAAdultIncludeReturn
        '
        Me.txtWNAAdultIncludeReturn.Location = New System.Drawing.Point(313, 463)
        Me.txtWNAAdultIncludeReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAAdultIncludeReturn.Name = "txtWNAAdultIncludeReturn"
        Me.txtWNAAdultIncludeReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAAdultIncludeReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAAdultIncludeReturn.Properties.Appearance.Options.UseFont = True
        Me.txtWNAAdultIncludeReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAAdultIncludeReturn.Properties.ReadOnly = True
        Me.txtWNAAdultIncludeReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAAdultIncludeReturn.TabIndex = 73
        Me.txtWNAAdultIncludeReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtWNAAdultIncludeOW
        '
        Me.txtWNAAdultIncludeOW.Location = New System.Drawing.Point(192, 462)
        Me.txtWNAAdultIncludeOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAAdultIncludeOW.Name = "txtWNAAdultIncludeOW"
        Me.txtWNAAdultIncludeOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAAdultIncludeOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAAdultIncludeOW.Properties.Appearance.Options.UseFont = True
        Me.txtWNAAdultIncludeOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAAdultIncludeOW.Properties.ReadOnly = True
        Me.txtWNAAdultIncludeOW.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAAdultIncludeOW.TabIndex = 72
        Me.txtWNAAdultIncludeOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl14.Location = New System.Drawing.Point(30, 466)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(140, 18)
        Me.LabelControl14.TabIndex = 71
        Me.LabelControl14.Text = "WNA Adult Include"
        '
        'txtWNAChildOTReturn
        '
        Me.txtWNAChildOTReturn.Location = New System.Drawing.Point(313, 587)
        Me.txtWNAChildOTReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAChildOTReturn.Name = "txtWNAChildOTReturn"
        Me.txtWNAChildOTReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWNAChildOTReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAChildOTReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAChildOTReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtWNAChildOTReturn.Properties.Appearance.Options.UseFont = True
        Me.txtWNAChildOTReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAChildOTReturn.Properties.ReadOnly = True
        Me.txtWNAChildOTReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAChildOTReturn.TabIndex = 82
        Me.txtWNAChildOTReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtWNAChildOTOW
        '
        Me.txtWNAChildOTOW.Location = New System.Drawing.Point(192, 586)
        Me.txtWNAChildOTOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAChildOTOW.Name = "txtWNAChildOTOW"
        Me.txtWNAChildOTOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWNAChildOTOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAChildOTOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAChildOTOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtWNAChildOTOW.Properties.Appearance.Options.UseFont = True
        Me.txtWNAChildOTOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAChildOTOW.Properties.ReadOnly = True
        Me.txtWNAChildOTOW.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAChildOTOW.TabIndex = 81
        Me.txtWNAChildOTOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(30, 590)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(105, 18)
        Me.LabelControl15.TabIndex = 80
        Me.LabelControl15.Text = "WNA Child OT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtWNAAdultOTReturn
        '
        Me.txtWNAAdultOTReturn.Location = New System.Drawing.Point(313, 551)
        Me.txtWNAAdultOTReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAAdultOTReturn.Name = "txtWNAAdultOTReturn"
        Me.txtWNAAdultOTReturn.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWNAAdultOTReturn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAAdultOTReturn.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAAdultOTReturn.Properties.Appearance.Options.UseBackColor = True
        Me.txtWNAAdultOTReturn.Properties.Appearance.Options.UseFont = True
        Me.txtWNAAdultOTReturn.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAAdultOTReturn.Properties.ReadOnly = True
        Me.txtWNAAdultOTReturn.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAAdultOTReturn.TabIndex = 79
        Me.txtWNAAdultOTReturn.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'txtWNAAdultOTOW
        '
        Me.txtWNAAdultOTOW.Location = New System.Drawing.Point(192, 550)
        Me.txtWNAAdultOTOW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtWNAAdultOTOW.Name = "txtWNAAdultOTOW"
        Me.txtWNAAdultOTOW.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtWNAAdultOTOW.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWNAAdultOTOW.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtWNAAdultOTOW.Properties.Appearance.Options.UseBackColor = True
        Me.txtWNAAdultOTOW.Properties.Appearance.Options.UseFont = True
        Me.txtWNAAdultOTOW.Properties.Appearance.Options.UseForeColor = True
        Me.txtWNAAdultOTOW.Properties.ReadOnly = True
        Me.txtWNAAdultOTOW.Size = New System.Drawing.Size(115, 28)
        Me.txtWNAAdultOTOW.TabIndex = 78
        Me.txtWNAAdultOTOW.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl16.Location = New System.Drawing.Point(30, 554)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(106, 18)
        Me.LabelControl16.TabIndex = 77
        Me.LabelControl16.Text = "WNA Adult OT"
        '
        'frmDirectPrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 661)
        Me.Controls.Add(Me.txtWNAChildOTReturn)
        Me.Controls.Add(Me.txtWNAChildOTOW)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.txtWNAAdultOTReturn)
        Me.Controls.Add(Me.txtWNAAdultOTOW)
        Me.Controls.Add(Me.LabelControl16)
        Me.Controls.Add(Me.txtWNAChildIncludeReturn)
        Me.Controls.Add(Me.txtWNAChildIncludeOW)
        Me.Controls.Add(Me.LabelControl13)
        Me.Controls.Add(Me.txtWNAAdultIncludeReturn)
        Me.Controls.Add(Me.txtWNAAdultIncludeOW)
        Me.Controls.Add(Me.LabelControl14)
        Me.Controls.Add(Me.txtKitasChildReturn)
        Me.Controls.Add(Me.txtKitasChildOW)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtKitasAdultReturn)
        Me.Controls.Add(Me.txtKitasAdultOW)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.txtDomestikChildReturn)
        Me.Controls.Add(Me.txtDomestikChildOW)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtDomestikAdultReturn)
        Me.Controls.Add(Me.txtDomestikAdultOW)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtBaliChildReturn)
        Me.Controls.Add(Me.txtBaliChildOW)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtBaliAdultReturn)
        Me.Controls.Add(Me.txtBaliAdultOW)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtLembonganChildReturn)
        Me.Controls.Add(Me.txtLembonganChildOW)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtLembonganAdultReturn)
        Me.Controls.Add(Me.txtLembonganAdultOW)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmDirectPrice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Direct Price"
        CType(Me.txtLembonganAdultOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLembonganAdultReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLembonganChildReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLembonganChildOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaliChildReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaliChildOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaliAdultReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaliAdultOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomestikChildReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomestikChildOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomestikAdultReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDomestikAdultOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKitasChildReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKitasChildOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKitasAdultReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKitasAdultOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAChildIncludeReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAChildIncludeOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAAdultIncludeReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAAdultIncludeOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAChildOTReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAChildOTOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAAdultOTReturn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWNAAdultOTOW.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtLembonganAdultOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLembonganAdultReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLembonganChildReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtLembonganChildOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBaliChildReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBaliChildOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBaliAdultReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBaliAdultOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDomestikChildReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDomestikChildOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDomestikAdultReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDomestikAdultOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKitasChildReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKitasChildOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtKitasAdultReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtKitasAdultOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWNAChildIncludeReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtWNAChildIncludeOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWNAAdultIncludeReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtWNAAdultIncludeOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWNAChildOTReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtWNAChildOTOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWNAAdultOTReturn As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtWNAAdultOTOW As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
End Class
