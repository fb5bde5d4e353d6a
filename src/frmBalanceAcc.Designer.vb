<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBalanceAcc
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
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridData = New DevExpress.XtraGrid.GridControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaFee = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSisaPiutang = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cmbAgent = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatusKontrol = New DevExpress.XtraEditors.LabelControl()
        Me.dtDateDepartFilter = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSisa = New DevExpress.XtraEditors.TextEdit()
        Me.lblSisa = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaFee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisaPiutang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSisa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(556, 533)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(114, 38)
        Me.SimpleButton2.TabIndex = 76
        Me.SimpleButton2.Text = "Cetak Invoice"
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridData
        Me.GridView1.Name = "GridView1"
        '
        'GridData
        '
        Me.GridData.Location = New System.Drawing.Point(15, 89)
        Me.GridData.MainView = Me.GridView1
        Me.GridData.Name = "GridData"
        Me.GridData.Size = New System.Drawing.Size(655, 409)
        Me.GridData.TabIndex = 89
        Me.GridData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl3.Enabled = False
        Me.LabelControl3.Location = New System.Drawing.Point(233, 507)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(20, 14)
        Me.LabelControl3.TabIndex = 86
        Me.LabelControl3.Text = "Fee"
        '
        'txtSisaFee
        '
        Me.txtSisaFee.EditValue = "400.000"
        Me.txtSisaFee.Enabled = False
        Me.txtSisaFee.Location = New System.Drawing.Point(263, 504)
        Me.txtSisaFee.Name = "txtSisaFee"
        Me.txtSisaFee.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaFee.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaFee.Properties.Appearance.Options.UseFont = True
        Me.txtSisaFee.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaFee.Properties.ReadOnly = True
        Me.txtSisaFee.Size = New System.Drawing.Size(151, 22)
        Me.txtSisaFee.TabIndex = 87
        Me.txtSisaFee.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl33.Enabled = False
        Me.LabelControl33.Location = New System.Drawing.Point(17, 507)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(48, 14)
        Me.LabelControl33.TabIndex = 84
        Me.LabelControl33.Text = "Piutang"
        '
        'txtSisaPiutang
        '
        Me.txtSisaPiutang.EditValue = "175.000"
        Me.txtSisaPiutang.Enabled = False
        Me.txtSisaPiutang.Location = New System.Drawing.Point(78, 504)
        Me.txtSisaPiutang.Name = "txtSisaPiutang"
        Me.txtSisaPiutang.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSisaPiutang.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.txtSisaPiutang.Properties.Appearance.Options.UseFont = True
        Me.txtSisaPiutang.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisaPiutang.Properties.ReadOnly = True
        Me.txtSisaPiutang.Size = New System.Drawing.Size(123, 22)
        Me.txtSisaPiutang.TabIndex = 85
        Me.txtSisaPiutang.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl5.Location = New System.Drawing.Point(272, 65)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(38, 14)
        Me.LabelControl5.TabIndex = 83
        Me.LabelControl5.Text = "Agent"
        '
        'cmbAgent
        '
        Me.cmbAgent.Location = New System.Drawing.Point(318, 61)
        Me.cmbAgent.Name = "cmbAgent"
        Me.cmbAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbAgent.Properties.Appearance.Options.UseFont = True
        Me.cmbAgent.Properties.Appearance.Options.UseForeColor = True
        Me.cmbAgent.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbAgent.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbAgent.Size = New System.Drawing.Size(352, 22)
        Me.cmbAgent.TabIndex = 71
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnSave
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 10)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 82
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(50, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(388, 14)
        Me.LabelControl2.TabIndex = 81
        Me.LabelControl2.Text = "Halaman ini digunakan oleh bagian Accounting untuk mencetak Invoice"
        '
        'lblStatusKontrol
        '
        Me.lblStatusKontrol.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatusKontrol.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblStatusKontrol.Location = New System.Drawing.Point(50, 9)
        Me.lblStatusKontrol.Name = "lblStatusKontrol"
        Me.lblStatusKontrol.Size = New System.Drawing.Size(288, 19)
        Me.lblStatusKontrol.TabIndex = 80
        Me.lblStatusKontrol.Text = "Form Cetak Invoice (Fee / Piutang)"
        '
        'dtDateDepartFilter
        '
        Me.dtDateDepartFilter.EditValue = Nothing
        Me.dtDateDepartFilter.Location = New System.Drawing.Point(61, 61)
        Me.dtDateDepartFilter.Name = "dtDateDepartFilter"
        Me.dtDateDepartFilter.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepartFilter.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepartFilter.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepartFilter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDateDepartFilter.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dtDateDepartFilter.Size = New System.Drawing.Size(179, 22)
        Me.dtDateDepartFilter.TabIndex = 66
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(15, 65)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 78
        Me.LabelControl19.Text = "Date"
        '
        'btnRefresh
        '
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.Appearance.Options.UseForeColor = True
        Me.btnRefresh.Image = My.Resources.Resources.switch_on_icon
        Me.btnRefresh.Location = New System.Drawing.Point(556, 17)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(114, 38)
        Me.btnRefresh.TabIndex = 70
        Me.btnRefresh.Text = "Refresh"
        '
        'txtSisa
        '
        Me.txtSisa.EditValue = "250.000"
        Me.txtSisa.Location = New System.Drawing.Point(534, 503)
        Me.txtSisa.Name = "txtSisa"
        Me.txtSisa.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.txtSisa.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.txtSisa.Properties.Appearance.Options.UseFont = True
        Me.txtSisa.Properties.Appearance.Options.UseForeColor = True
        Me.txtSisa.Size = New System.Drawing.Size(136, 22)
        Me.txtSisa.TabIndex = 72
        Me.txtSisa.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        '
        'lblSisa
        '
        Me.lblSisa.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSisa.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblSisa.Location = New System.Drawing.Point(436, 507)
        Me.lblSisa.Name = "lblSisa"
        Me.lblSisa.Size = New System.Drawing.Size(24, 14)
        Me.lblSisa.TabIndex = 91
        Me.lblSisa.Text = "Sisa"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.switch_on_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(402, 533)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(148, 38)
        Me.SimpleButton1.TabIndex = 92
        Me.SimpleButton1.Text = "Balance Invoice"
        '
        'frmBalanceAcc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 593)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.lblSisa)
        Me.Controls.Add(Me.txtSisa)
        Me.Controls.Add(Me.GridData)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtSisaFee)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.txtSisaPiutang)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.cmbAgent)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.lblStatusKontrol)
        Me.Controls.Add(Me.dtDateDepartFilter)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.btnRefresh)
        Me.Name = "frmBalanceAcc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBalanceAcc"
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaFee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisaPiutang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepartFilter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSisa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridData As DevExpress.XtraGrid.GridControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaFee As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaPiutang As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatusKontrol As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtDateDepartFilter As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSisa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSisa As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
