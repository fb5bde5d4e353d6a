<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckDownload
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
        Me.ckHargaAgent = New DevExpress.XtraEditors.CheckEdit()
        Me.ckLokasi = New DevExpress.XtraEditors.CheckEdit()
        Me.ckVilla = New DevExpress.XtraEditors.CheckEdit()
        Me.ckDriver = New DevExpress.XtraEditors.CheckEdit()
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton()
        Me.ckAll = New DevExpress.XtraEditors.CheckEdit()
        Me.pgBar = New System.Windows.Forms.ProgressBar()
        Me.lblProgress = New DevExpress.XtraEditors.LabelControl()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckHargaAgent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckLokasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckVilla.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckDriver.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources._62909_pen_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(8, 13)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 13
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(46, 31)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(266, 14)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Silahkan centang item yang ingin anda download"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(46, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(263, 17)
        Me.LabelControl1.TabIndex = 11
        Me.LabelControl1.Text = "Download Asset untuk Local Database"
        '
        'ckHargaAgent
        '
        Me.ckHargaAgent.Location = New System.Drawing.Point(30, 64)
        Me.ckHargaAgent.Name = "ckHargaAgent"
        Me.ckHargaAgent.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckHargaAgent.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.ckHargaAgent.Properties.Appearance.Options.UseFont = True
        Me.ckHargaAgent.Properties.Appearance.Options.UseForeColor = True
        Me.ckHargaAgent.Properties.Caption = "Harga Agent"
        Me.ckHargaAgent.Size = New System.Drawing.Size(129, 21)
        Me.ckHargaAgent.TabIndex = 76
        '
        'ckLokasi
        '
        Me.ckLokasi.Location = New System.Drawing.Point(30, 91)
        Me.ckLokasi.Name = "ckLokasi"
        Me.ckLokasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckLokasi.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.ckLokasi.Properties.Appearance.Options.UseFont = True
        Me.ckLokasi.Properties.Appearance.Options.UseForeColor = True
        Me.ckLokasi.Properties.Caption = "Lokasi / Area Extra"
        Me.ckLokasi.Size = New System.Drawing.Size(161, 21)
        Me.ckLokasi.TabIndex = 77
        '
        'ckVilla
        '
        Me.ckVilla.Location = New System.Drawing.Point(264, 64)
        Me.ckVilla.Name = "ckVilla"
        Me.ckVilla.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckVilla.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.ckVilla.Properties.Appearance.Options.UseFont = True
        Me.ckVilla.Properties.Appearance.Options.UseForeColor = True
        Me.ckVilla.Properties.Caption = "Villa / Hotels"
        Me.ckVilla.Size = New System.Drawing.Size(129, 21)
        Me.ckVilla.TabIndex = 78
        '
        'ckDriver
        '
        Me.ckDriver.Location = New System.Drawing.Point(264, 91)
        Me.ckDriver.Name = "ckDriver"
        Me.ckDriver.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckDriver.Properties.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.ckDriver.Properties.Appearance.Options.UseFont = True
        Me.ckDriver.Properties.Appearance.Options.UseForeColor = True
        Me.ckDriver.Properties.Caption = "Driver"
        Me.ckDriver.Size = New System.Drawing.Size(129, 21)
        Me.ckDriver.TabIndex = 79
        '
        'btnDownload
        '
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Appearance.Options.UseForeColor = True
        Me.btnDownload.Image = My.Resources.Resources.newsave_icon
        Me.btnDownload.Location = New System.Drawing.Point(74, 137)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(139, 27)
        Me.btnDownload.TabIndex = 84
        Me.btnDownload.Text = "Download Data"
        '
        'ckAll
        '
        Me.ckAll.Location = New System.Drawing.Point(219, 143)
        Me.ckAll.Name = "ckAll"
        Me.ckAll.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckAll.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.ckAll.Properties.Appearance.Options.UseFont = True
        Me.ckAll.Properties.Appearance.Options.UseForeColor = True
        Me.ckAll.Properties.Caption = "Check all items"
        Me.ckAll.Size = New System.Drawing.Size(129, 21)
        Me.ckAll.TabIndex = 85
        '
        'pgBar
        '
        Me.pgBar.BackColor = System.Drawing.SystemColors.Control
        Me.pgBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pgBar.Location = New System.Drawing.Point(0, 201)
        Me.pgBar.Name = "pgBar"
        Me.pgBar.Size = New System.Drawing.Size(433, 23)
        Me.pgBar.TabIndex = 86
        '
        'lblProgress
        '
        Me.lblProgress.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblProgress.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblProgress.Location = New System.Drawing.Point(12, 181)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(101, 13)
        Me.lblProgress.TabIndex = 87
        Me.lblProgress.Text = "Sync Data Agent....."
        '
        'frmCheckDownload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 224)
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.pgBar)
        Me.Controls.Add(Me.ckAll)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.ckDriver)
        Me.Controls.Add(Me.ckVilla)
        Me.Controls.Add(Me.ckLokasi)
        Me.Controls.Add(Me.ckHargaAgent)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmCheckDownload"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Local Mode | Download Asset"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckHargaAgent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckLokasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckVilla.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckDriver.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckHargaAgent As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckLokasi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckVilla As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckDriver As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgress As DevExpress.XtraEditors.LabelControl
End Class
