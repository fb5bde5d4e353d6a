<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditInfoDrop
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblhargaDrop = New DevExpress.XtraEditors.LabelControl()
        Me.cmbPinPoinPickupDepart = New DevExpress.XtraEditors.TextEdit()
        Me.cmbDropOffDepart = New DevExpress.XtraEditors.TextEdit()
        Me.cmbTicketNomer = New DevExpress.XtraEditors.TextEdit()
        Me.cmbDepart = New DevExpress.XtraEditors.TextEdit()
        Me.dtDateDepart = New DevExpress.XtraEditors.TextEdit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbPinPoinPickupDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTicketNomer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.car_blue_icon_ck
        Me.PictureEdit1.Location = New System.Drawing.Point(9, 16)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 15
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(47, 34)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(289, 14)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "Halaman ini digunakan untuk edit lokasi pickup / drop"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(47, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(173, 17)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "Edit Lokasi Pickup / Drop"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(352, 209)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(120, 39)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Update Data"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl24.Location = New System.Drawing.Point(34, 185)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(54, 14)
        Me.LabelControl24.TabIndex = 61
        Me.LabelControl24.Text = "Drop-off"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl21.Location = New System.Drawing.Point(34, 157)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(101, 14)
        Me.LabelControl21.TabIndex = 58
        Me.LabelControl21.Text = "Pin-point Pickup"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl19.Location = New System.Drawing.Point(34, 129)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(29, 14)
        Me.LabelControl19.TabIndex = 55
        Me.LabelControl19.Text = "Date"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl15.Location = New System.Drawing.Point(34, 101)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(62, 14)
        Me.LabelControl15.TabIndex = 54
        Me.LabelControl15.Text = "Departure"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl3.Location = New System.Drawing.Point(34, 73)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(73, 14)
        Me.LabelControl3.TabIndex = 63
        Me.LabelControl3.Text = "Tiket Nomer"
        '
        'lblhargaDrop
        '
        Me.lblhargaDrop.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhargaDrop.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.lblhargaDrop.Location = New System.Drawing.Point(483, 186)
        Me.lblhargaDrop.Name = "lblhargaDrop"
        Me.lblhargaDrop.Size = New System.Drawing.Size(47, 13)
        Me.lblhargaDrop.TabIndex = 66
        Me.lblhargaDrop.Text = "INCLUDE"
        '
        'cmbPinPoinPickupDepart
        '
        Me.cmbPinPoinPickupDepart.Enabled = False
        Me.cmbPinPoinPickupDepart.Location = New System.Drawing.Point(142, 153)
        Me.cmbPinPoinPickupDepart.Name = "cmbPinPoinPickupDepart"
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbPinPoinPickupDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbPinPoinPickupDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbPinPoinPickupDepart.Properties.ReadOnly = True
        Me.cmbPinPoinPickupDepart.Size = New System.Drawing.Size(330, 22)
        Me.cmbPinPoinPickupDepart.TabIndex = 4
        '
        'cmbDropOffDepart
        '
        Me.cmbDropOffDepart.Location = New System.Drawing.Point(142, 181)
        Me.cmbDropOffDepart.Name = "cmbDropOffDepart"
        Me.cmbDropOffDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDropOffDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDropOffDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDropOffDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDropOffDepart.Properties.ReadOnly = True
        Me.cmbDropOffDepart.Size = New System.Drawing.Size(330, 22)
        Me.cmbDropOffDepart.TabIndex = 5
        '
        'cmbTicketNomer
        '
        Me.cmbTicketNomer.Enabled = False
        Me.cmbTicketNomer.Location = New System.Drawing.Point(142, 69)
        Me.cmbTicketNomer.Name = "cmbTicketNomer"
        Me.cmbTicketNomer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbTicketNomer.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbTicketNomer.Properties.Appearance.Options.UseFont = True
        Me.cmbTicketNomer.Properties.Appearance.Options.UseForeColor = True
        Me.cmbTicketNomer.Properties.ReadOnly = True
        Me.cmbTicketNomer.Size = New System.Drawing.Size(330, 22)
        Me.cmbTicketNomer.TabIndex = 1
        '
        'cmbDepart
        '
        Me.cmbDepart.Enabled = False
        Me.cmbDepart.Location = New System.Drawing.Point(142, 97)
        Me.cmbDepart.Name = "cmbDepart"
        Me.cmbDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.cmbDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbDepart.Properties.Appearance.Options.UseFont = True
        Me.cmbDepart.Properties.Appearance.Options.UseForeColor = True
        Me.cmbDepart.Properties.ReadOnly = True
        Me.cmbDepart.Size = New System.Drawing.Size(330, 22)
        Me.cmbDepart.TabIndex = 2
        '
        'dtDateDepart
        '
        Me.dtDateDepart.Enabled = False
        Me.dtDateDepart.Location = New System.Drawing.Point(142, 125)
        Me.dtDateDepart.Name = "dtDateDepart"
        Me.dtDateDepart.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtDateDepart.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.dtDateDepart.Properties.Appearance.Options.UseFont = True
        Me.dtDateDepart.Properties.Appearance.Options.UseForeColor = True
        Me.dtDateDepart.Properties.Mask.EditMask = "d"
        Me.dtDateDepart.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dtDateDepart.Properties.ReadOnly = True
        Me.dtDateDepart.Size = New System.Drawing.Size(330, 22)
        Me.dtDateDepart.TabIndex = 3
        '
        'frmEditInfoDrop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 275)
        Me.Controls.Add(Me.lblhargaDrop)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl24)
        Me.Controls.Add(Me.LabelControl21)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.LabelControl15)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.cmbPinPoinPickupDepart)
        Me.Controls.Add(Me.cmbDropOffDepart)
        Me.Controls.Add(Me.cmbTicketNomer)
        Me.Controls.Add(Me.cmbDepart)
        Me.Controls.Add(Me.dtDateDepart)
        Me.Name = "frmEditInfoDrop"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Edit Info Drop"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbPinPoinPickupDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDropOffDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTicketNomer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDateDepart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblhargaDrop As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbPinPoinPickupDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbDropOffDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbTicketNomer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmbDepart As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dtDateDepart As DevExpress.XtraEditors.TextEdit
End Class
