<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMonitoringSystem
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
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnA = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblA = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnB = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblB = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnC = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblC = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAgentBelumKonfirm = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblE = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.btnD = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblD = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.btnReturn = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblReturn = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.monitoring_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(14, 15)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 16
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(58, 37)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(379, 18)
        Me.LabelControl2.TabIndex = 15
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melakukan monitoring Sistem"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(58, 14)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(162, 21)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Monitoring System"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnA)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.lblA)
        Me.GroupControl1.Location = New System.Drawing.Point(14, 82)
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl1.TabIndex = 17
        Me.GroupControl1.Text = "Double Nomer Ticket"
        '
        'btnA
        '
        Me.btnA.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.btnA.Appearance.Options.UseFont = True
        Me.btnA.Appearance.Options.UseForeColor = True
        Me.btnA.Location = New System.Drawing.Point(62, 106)
        Me.btnA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA.Name = "btnA"
        Me.btnA.Size = New System.Drawing.Size(55, 28)
        Me.btnA.TabIndex = 64
        Me.btnA.Text = "Detail"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl4.Location = New System.Drawing.Point(68, 33)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl4.TabIndex = 18
        Me.LabelControl4.Text = "Jumlah"
        '
        'lblA
        '
        Me.lblA.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblA.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblA.Location = New System.Drawing.Point(6, 54)
        Me.lblA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(164, 48)
        Me.lblA.TabIndex = 15
        Me.lblA.Text = "0"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btnB)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.lblB)
        Me.GroupControl2.Location = New System.Drawing.Point(197, 82)
        Me.GroupControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl2.TabIndex = 65
        Me.GroupControl2.Text = "Error Booking Date"
        '
        'btnB
        '
        Me.btnB.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.btnB.Appearance.Options.UseFont = True
        Me.btnB.Appearance.Options.UseForeColor = True
        Me.btnB.Location = New System.Drawing.Point(62, 106)
        Me.btnB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB.Name = "btnB"
        Me.btnB.Size = New System.Drawing.Size(55, 28)
        Me.btnB.TabIndex = 64
        Me.btnB.Text = "Detail"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl5.Location = New System.Drawing.Point(68, 33)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl5.TabIndex = 18
        Me.LabelControl5.Text = "Jumlah"
        '
        'lblB
        '
        Me.lblB.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblB.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblB.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblB.Location = New System.Drawing.Point(6, 54)
        Me.lblB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(164, 48)
        Me.lblB.TabIndex = 15
        Me.lblB.Text = "0"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.btnC)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.lblC)
        Me.GroupControl3.Location = New System.Drawing.Point(380, 82)
        Me.GroupControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl3.TabIndex = 66
        Me.GroupControl3.Text = "Empty Nationality"
        '
        'btnC
        '
        Me.btnC.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.btnC.Appearance.Options.UseFont = True
        Me.btnC.Appearance.Options.UseForeColor = True
        Me.btnC.Location = New System.Drawing.Point(62, 106)
        Me.btnC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC.Name = "btnC"
        Me.btnC.Size = New System.Drawing.Size(55, 28)
        Me.btnC.TabIndex = 64
        Me.btnC.Text = "Detail"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl7.Location = New System.Drawing.Point(68, 33)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl7.TabIndex = 18
        Me.LabelControl7.Text = "Jumlah"
        '
        'lblC
        '
        Me.lblC.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblC.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblC.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblC.Location = New System.Drawing.Point(6, 54)
        Me.lblC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(164, 48)
        Me.lblC.TabIndex = 15
        Me.lblC.Text = "0"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.SimpleButton2)
        Me.GroupControl4.Controls.Add(Me.LabelControl8)
        Me.GroupControl4.Controls.Add(Me.lblAgentBelumKonfirm)
        Me.GroupControl4.Location = New System.Drawing.Point(380, 235)
        Me.GroupControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl4.TabIndex = 69
        Me.GroupControl4.Text = "Agent Belum Verifikasi"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Location = New System.Drawing.Point(62, 106)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(55, 28)
        Me.SimpleButton2.TabIndex = 66
        Me.SimpleButton2.Text = "Detail"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl8.Location = New System.Drawing.Point(68, 33)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl8.TabIndex = 65
        Me.LabelControl8.Text = "Jumlah"
        '
        'lblAgentBelumKonfirm
        '
        Me.lblAgentBelumKonfirm.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgentBelumKonfirm.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAgentBelumKonfirm.Location = New System.Drawing.Point(77, 54)
        Me.lblAgentBelumKonfirm.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblAgentBelumKonfirm.Name = "lblAgentBelumKonfirm"
        Me.lblAgentBelumKonfirm.Size = New System.Drawing.Size(25, 48)
        Me.lblAgentBelumKonfirm.TabIndex = 15
        Me.lblAgentBelumKonfirm.Text = "0"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.SimpleButton1)
        Me.GroupControl5.Controls.Add(Me.lblE)
        Me.GroupControl5.Location = New System.Drawing.Point(197, 235)
        Me.GroupControl5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl5.TabIndex = 68
        Me.GroupControl5.Text = "Checkin Deleted"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl6.Location = New System.Drawing.Point(68, 37)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl6.TabIndex = 66
        Me.LabelControl6.Text = "Jumlah"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(62, 106)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(55, 28)
        Me.SimpleButton1.TabIndex = 66
        Me.SimpleButton1.Text = "Detail"
        '
        'lblE
        '
        Me.lblE.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblE.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblE.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblE.Location = New System.Drawing.Point(6, 54)
        Me.lblE.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblE.Name = "lblE"
        Me.lblE.Size = New System.Drawing.Size(164, 48)
        Me.lblE.TabIndex = 15
        Me.lblE.Text = "0"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.btnD)
        Me.GroupControl6.Controls.Add(Me.LabelControl3)
        Me.GroupControl6.Controls.Add(Me.lblD)
        Me.GroupControl6.Location = New System.Drawing.Point(14, 235)
        Me.GroupControl6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl6.TabIndex = 67
        Me.GroupControl6.Text = "Pre-Booking Deleted"
        '
        'btnD
        '
        Me.btnD.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.btnD.Appearance.Options.UseFont = True
        Me.btnD.Appearance.Options.UseForeColor = True
        Me.btnD.Location = New System.Drawing.Point(62, 106)
        Me.btnD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD.Name = "btnD"
        Me.btnD.Size = New System.Drawing.Size(55, 28)
        Me.btnD.TabIndex = 65
        Me.btnD.Text = "Detail"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl3.Location = New System.Drawing.Point(68, 37)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl3.TabIndex = 65
        Me.LabelControl3.Text = "Jumlah"
        '
        'lblD
        '
        Me.lblD.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblD.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblD.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblD.Location = New System.Drawing.Point(6, 54)
        Me.lblD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(164, 48)
        Me.lblD.TabIndex = 15
        Me.lblD.Text = "0"
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.btnReturn)
        Me.GroupControl7.Controls.Add(Me.LabelControl9)
        Me.GroupControl7.Controls.Add(Me.lblReturn)
        Me.GroupControl7.Location = New System.Drawing.Point(14, 389)
        Me.GroupControl7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(176, 143)
        Me.GroupControl7.TabIndex = 68
        Me.GroupControl7.Text = "Return Ticket Problem"
        '
        'btnReturn
        '
        Me.btnReturn.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturn.Appearance.ForeColor = System.Drawing.Color.DarkOrchid
        Me.btnReturn.Appearance.Options.UseFont = True
        Me.btnReturn.Appearance.Options.UseForeColor = True
        Me.btnReturn.Location = New System.Drawing.Point(62, 106)
        Me.btnReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(55, 28)
        Me.btnReturn.TabIndex = 65
        Me.btnReturn.Text = "Detail"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl9.Location = New System.Drawing.Point(68, 37)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(45, 18)
        Me.LabelControl9.TabIndex = 65
        Me.LabelControl9.Text = "Jumlah"
        '
        'lblReturn
        '
        Me.lblReturn.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturn.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblReturn.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblReturn.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblReturn.Location = New System.Drawing.Point(6, 54)
        Me.lblReturn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblReturn.Name = "lblReturn"
        Me.lblReturn.Size = New System.Drawing.Size(164, 48)
        Me.lblReturn.TabIndex = 15
        Me.lblReturn.Text = "0"
        '
        'frmMonitoringSystem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(570, 558)
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMonitoringSystem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Monitoring System"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnA As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnB As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblB As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnC As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblAgentBelumKonfirm As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblD As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblE As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnD As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnReturn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblReturn As DevExpress.XtraEditors.LabelControl
End Class
