<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonfirmCheckin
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancellation = New DevExpress.XtraEditors.SimpleButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintAll = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEasyBook = New DevExpress.XtraEditors.SimpleButton()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.btnLogCheckin = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = My.Resources.Resources.car_blue_icon_ck1
        Me.SimpleButton2.Location = New System.Drawing.Point(140, 31)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(138, 64)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "Edit Driver"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.edit_icon_ck1
        Me.SimpleButton1.Location = New System.Drawing.Point(15, 31)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(118, 64)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Edit Data"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = My.Resources.Resources.Printer_icon_ck
        Me.SimpleButton3.Location = New System.Drawing.Point(285, 31)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(128, 64)
        Me.SimpleButton3.TabIndex = 10
        Me.SimpleButton3.Text = "Re-Print"
        '
        'btnCancellation
        '
        Me.btnCancellation.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancellation.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCancellation.Appearance.Options.UseFont = True
        Me.btnCancellation.Appearance.Options.UseForeColor = True
        Me.btnCancellation.Image = My.Resources.Resources.Actions_user_group_delete_icon
        Me.btnCancellation.Location = New System.Drawing.Point(140, 102)
        Me.btnCancellation.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancellation.Name = "btnCancellation"
        Me.btnCancellation.Size = New System.Drawing.Size(138, 64)
        Me.btnCancellation.TabIndex = 11
        Me.btnCancellation.Text = "Cancellation"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.btnCloseKonfirm
        Me.PictureBox1.Location = New System.Drawing.Point(832, 13)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = My.Resources.Resources.Printer_icon_ck
        Me.SimpleButton4.Location = New System.Drawing.Point(557, 31)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(122, 64)
        Me.SimpleButton4.TabIndex = 13
        Me.SimpleButton4.Text = "Receipt"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = My.Resources.Resources.btnDelete
        Me.SimpleButton5.Location = New System.Drawing.Point(15, 102)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(118, 64)
        Me.SimpleButton5.TabIndex = 14
        Me.SimpleButton5.Text = "Hapus"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton6.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton6.Appearance.Options.UseFont = True
        Me.SimpleButton6.Appearance.Options.UseForeColor = True
        Me.SimpleButton6.Image = My.Resources.Resources.Distributor_report_icon
        Me.SimpleButton6.Location = New System.Drawing.Point(285, 102)
        Me.SimpleButton6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(128, 64)
        Me.SimpleButton6.TabIndex = 15
        Me.SimpleButton6.Text = "Pass Name"
        '
        'btnPrintAll
        '
        Me.btnPrintAll.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintAll.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnPrintAll.Appearance.Options.UseFont = True
        Me.btnPrintAll.Appearance.Options.UseForeColor = True
        Me.btnPrintAll.Image = My.Resources.Resources.man_icon22
        Me.btnPrintAll.Location = New System.Drawing.Point(685, 31)
        Me.btnPrintAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(122, 64)
        Me.btnPrintAll.TabIndex = 16
        Me.btnPrintAll.Text = "View Info"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton7.Appearance.ForeColor = System.Drawing.Color.Red
        Me.SimpleButton7.Appearance.Options.UseFont = True
        Me.SimpleButton7.Appearance.Options.UseForeColor = True
        Me.SimpleButton7.Image = My.Resources.Resources.Actions_document_open_icon
        Me.SimpleButton7.Location = New System.Drawing.Point(685, 102)
        Me.SimpleButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(122, 64)
        Me.SimpleButton7.TabIndex = 18
        Me.SimpleButton7.Text = "Edit Activity"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton8.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton8.Appearance.Options.UseFont = True
        Me.SimpleButton8.Appearance.Options.UseForeColor = True
        Me.SimpleButton8.Image = My.Resources.Resources.edit_icon_ck1
        Me.SimpleButton8.Location = New System.Drawing.Point(557, 102)
        Me.SimpleButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(122, 64)
        Me.SimpleButton8.TabIndex = 17
        Me.SimpleButton8.Text = "Edit Drop"
        '
        'btnEasyBook
        '
        Me.btnEasyBook.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEasyBook.Appearance.ForeColor = System.Drawing.Color.DarkViolet
        Me.btnEasyBook.Appearance.Options.UseFont = True
        Me.btnEasyBook.Appearance.Options.UseForeColor = True
        Me.btnEasyBook.Image = My.Resources.Resources.back_icon
        Me.btnEasyBook.Location = New System.Drawing.Point(420, 174)
        Me.btnEasyBook.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEasyBook.Name = "btnEasyBook"
        Me.btnEasyBook.Size = New System.Drawing.Size(387, 64)
        Me.btnEasyBook.TabIndex = 19
        Me.btnEasyBook.Text = "Re-Push Easybook"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(421, 201)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(250, 38)
        Me.WebBrowser1.TabIndex = 20
        '
        'btnLogCheckin
        '
        Me.btnLogCheckin.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogCheckin.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnLogCheckin.Appearance.Options.UseFont = True
        Me.btnLogCheckin.Appearance.Options.UseForeColor = True
        Me.btnLogCheckin.Image = My.Resources.Resources.pending
        Me.btnLogCheckin.Location = New System.Drawing.Point(285, 174)
        Me.btnLogCheckin.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnLogCheckin.Name = "btnLogCheckin"
        Me.btnLogCheckin.Size = New System.Drawing.Size(128, 64)
        Me.btnLogCheckin.TabIndex = 21
        Me.btnLogCheckin.Text = "CheckIn Log"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton9.Appearance.Options.UseFont = True
        Me.SimpleButton9.Appearance.Options.UseForeColor = True
        Me.SimpleButton9.Image = My.Resources.Resources.Printer_icon_ck
        Me.SimpleButton9.Location = New System.Drawing.Point(421, 31)
        Me.SimpleButton9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(128, 64)
        Me.SimpleButton9.TabIndex = 22
        Me.SimpleButton9.Text = "Print DROP"
        '
        'frmKonfirmCheckin
        '
        Me.Appearance.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(863, 250)
        Me.Controls.Add(Me.SimpleButton9)
        Me.Controls.Add(Me.btnLogCheckin)
        Me.Controls.Add(Me.btnEasyBook)
        Me.Controls.Add(Me.SimpleButton7)
        Me.Controls.Add(Me.SimpleButton8)
        Me.Controls.Add(Me.btnPrintAll)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnCancellation)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmKonfirmCheckin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKonfirmCheckin"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancellation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEasyBook As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnLogCheckin As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
End Class
