<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateSistem
    Inherits DevExpress.XtraEditors.XtraForm
#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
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
        Me.btnDownload = New DevExpress.XtraEditors.SimpleButton
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.ckSistemReservasi = New DevExpress.XtraEditors.CheckEdit
        Me.ckDatabaseEngine = New DevExpress.XtraEditors.CheckEdit
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckSistemReservasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckDatabaseEngine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnDownload
        '
        Me.btnDownload.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDownload.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownload.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnDownload.Appearance.Options.UseFont = True
        Me.btnDownload.Appearance.Options.UseForeColor = True
        Me.btnDownload.Image = Global.ZenneRix.My.Resources.Resources.system_software_update_icon
        Me.btnDownload.Location = New System.Drawing.Point(246, 68)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(125, 39)
        Me.btnDownload.TabIndex = 65
        Me.btnDownload.Text = "Download"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = Global.ZenneRix.My.Resources.Resources.Folder_Downloads_icon
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 12)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(32, 32)
        Me.PictureEdit1.TabIndex = 68
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(50, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(276, 14)
        Me.LabelControl2.TabIndex = 67
        Me.LabelControl2.Text = "Klik untuk melakukan update sistem atau database"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(50, 10)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 17)
        Me.LabelControl1.TabIndex = 66
        Me.LabelControl1.Text = "Update Sistem"
        '
        'ckSistemReservasi
        '
        Me.ckSistemReservasi.EditValue = True
        Me.ckSistemReservasi.Location = New System.Drawing.Point(48, 59)
        Me.ckSistemReservasi.Name = "ckSistemReservasi"
        Me.ckSistemReservasi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckSistemReservasi.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.ckSistemReservasi.Properties.Appearance.Options.UseFont = True
        Me.ckSistemReservasi.Properties.Appearance.Options.UseForeColor = True
        Me.ckSistemReservasi.Properties.Caption = "Sistem Reservasi"
        Me.ckSistemReservasi.Size = New System.Drawing.Size(163, 21)
        Me.ckSistemReservasi.TabIndex = 69
        '
        'ckDatabaseEngine
        '
        Me.ckDatabaseEngine.EditValue = True
        Me.ckDatabaseEngine.Location = New System.Drawing.Point(48, 86)
        Me.ckDatabaseEngine.Name = "ckDatabaseEngine"
        Me.ckDatabaseEngine.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckDatabaseEngine.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.ckDatabaseEngine.Properties.Appearance.Options.UseFont = True
        Me.ckDatabaseEngine.Properties.Appearance.Options.UseForeColor = True
        Me.ckDatabaseEngine.Properties.Caption = "Database Engine"
        Me.ckDatabaseEngine.Size = New System.Drawing.Size(163, 21)
        Me.ckDatabaseEngine.TabIndex = 70
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 124)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(383, 23)
        Me.ProgressBar1.TabIndex = 71
        '
        'frmUpdateSistem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 147)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ckDatabaseEngine)
        Me.Controls.Add(Me.ckSistemReservasi)
        Me.Controls.Add(Me.btnDownload)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmUpdateSistem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Update Sistem dan Database"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckSistemReservasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckDatabaseEngine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
    Friend WithEvents btnDownload As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckSistemReservasi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckDatabaseEngine As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
