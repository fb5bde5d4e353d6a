<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonfigurasiKoneksi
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
        Me.btnSimpanBooking = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblNotifikasi = New DevExpress.XtraEditors.LabelControl()
        Me.cmbServer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbServer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSimpanBooking
        '
        Me.btnSimpanBooking.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSimpanBooking.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnSimpanBooking.Appearance.Options.UseFont = True
        Me.btnSimpanBooking.Appearance.Options.UseForeColor = True
        Me.btnSimpanBooking.Image = Global.ZenneRix.My.Resources.Resources.Actions_dialog_ok_apply_icon
        Me.btnSimpanBooking.Location = New System.Drawing.Point(122, 180)
        Me.btnSimpanBooking.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSimpanBooking.Name = "btnSimpanBooking"
        Me.btnSimpanBooking.Size = New System.Drawing.Size(350, 43)
        Me.btnSimpanBooking.TabIndex = 59
        Me.btnSimpanBooking.Text = "Simpan Pengaturan Koneksi"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.monitoring_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(15, 14)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 58
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl2.Location = New System.Drawing.Point(59, 36)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(413, 18)
        Me.LabelControl2.TabIndex = 57
        Me.LabelControl2.Text = "Halaman ini digunakan untuk melakukan settings koneksi Server"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Purple
        Me.LabelControl1.Location = New System.Drawing.Point(59, 13)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(232, 21)
        Me.LabelControl1.TabIndex = 56
        Me.LabelControl1.Text = "Konfigurasi Koneksi Server"
        '
        'lblNotifikasi
        '
        Me.lblNotifikasi.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotifikasi.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblNotifikasi.Location = New System.Drawing.Point(122, 135)
        Me.lblNotifikasi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblNotifikasi.Name = "lblNotifikasi"
        Me.lblNotifikasi.Size = New System.Drawing.Size(0, 18)
        Me.lblNotifikasi.TabIndex = 77
        '
        'cmbServer
        '
        Me.cmbServer.EditValue = ""
        Me.cmbServer.Location = New System.Drawing.Point(122, 103)
        Me.cmbServer.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbServer.Name = "cmbServer"
        Me.cmbServer.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbServer.Properties.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.cmbServer.Properties.Appearance.Options.UseFont = True
        Me.cmbServer.Properties.Appearance.Options.UseForeColor = True
        Me.cmbServer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbServer.Properties.Items.AddRange(New Object() {"Local Server (khusus Office Sanur)", "Server Global Extreme", "Server Indihome"})
        Me.cmbServer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cmbServer.Size = New System.Drawing.Size(350, 24)
        Me.cmbServer.TabIndex = 75
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LabelControl48.Location = New System.Drawing.Point(15, 106)
        Me.LabelControl48.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(87, 18)
        Me.LabelControl48.TabIndex = 76
        Me.LabelControl48.Text = "Pilih Server"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Location = New System.Drawing.Point(15, 180)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(87, 43)
        Me.SimpleButton1.TabIndex = 78
        Me.SimpleButton1.Text = "Push Registry"
        '
        'frmKonfigurasiKoneksi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(506, 251)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblNotifikasi)
        Me.Controls.Add(Me.cmbServer)
        Me.Controls.Add(Me.LabelControl48)
        Me.Controls.Add(Me.btnSimpanBooking)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmKonfigurasiKoneksi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Konfigurasi Koneksi"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbServer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSimpanBooking As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNotifikasi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbServer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl48 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
