<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKonfirm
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
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrintAll = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton
        Me.btnSplitTicket = New DevExpress.XtraEditors.SimpleButton
        Me.btnCheckinNew = New DevExpress.XtraEditors.SimpleButton
        Me.btnEditPreeBookingNewJorney = New DevExpress.XtraEditors.SimpleButton
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = Global.ZenneRix.My.Resources.Resources._42583_motor_boat_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(168, 34)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(121, 64)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "CheckIn"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.Image = Global.ZenneRix.My.Resources.Resources.Actions_user_group_delete_icon
        Me.SimpleButton2.Location = New System.Drawing.Point(296, 34)
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(148, 64)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Cancelation"
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.Image = Global.ZenneRix.My.Resources.Resources._62909_pen_icon
        Me.btnPrint.Location = New System.Drawing.Point(713, 34)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(92, 64)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Appearance.Options.UseForeColor = True
        Me.SimpleButton4.Image = Global.ZenneRix.My.Resources.Resources.btnNew
        Me.SimpleButton4.Location = New System.Drawing.Point(27, 34)
        Me.SimpleButton4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(134, 64)
        Me.SimpleButton4.TabIndex = 9
        Me.SimpleButton4.Text = "Edit Booking"
        '
        'btnPrintAll
        '
        Me.btnPrintAll.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintAll.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnPrintAll.Appearance.Options.UseFont = True
        Me.btnPrintAll.Appearance.Options.UseForeColor = True
        Me.btnPrintAll.Image = Global.ZenneRix.My.Resources.Resources.man_icon22
        Me.btnPrintAll.Location = New System.Drawing.Point(812, 34)
        Me.btnPrintAll.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrintAll.Name = "btnPrintAll"
        Me.btnPrintAll.Size = New System.Drawing.Size(107, 64)
        Me.btnPrintAll.TabIndex = 10
        Me.btnPrintAll.Text = "View Info"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.ZenneRix.My.Resources.Resources.btnCloseKonfirm
        Me.PictureBox1.Location = New System.Drawing.Point(1041, 10)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.Image = Global.ZenneRix.My.Resources.Resources.btnDelete
        Me.SimpleButton3.Location = New System.Drawing.Point(451, 34)
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(96, 64)
        Me.SimpleButton3.TabIndex = 12
        Me.SimpleButton3.Text = "Hapus"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton5.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton5.Appearance.Options.UseFont = True
        Me.SimpleButton5.Appearance.Options.UseForeColor = True
        Me.SimpleButton5.Image = Global.ZenneRix.My.Resources.Resources.Actions_im_user_offline_icon
        Me.SimpleButton5.Location = New System.Drawing.Point(554, 34)
        Me.SimpleButton5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(152, 64)
        Me.SimpleButton5.TabIndex = 13
        Me.SimpleButton5.Text = "Tidak Berangkat"
        '
        'btnSplitTicket
        '
        Me.btnSplitTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSplitTicket.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSplitTicket.Appearance.Options.UseFont = True
        Me.btnSplitTicket.Appearance.Options.UseForeColor = True
        Me.btnSplitTicket.Image = Global.ZenneRix.My.Resources.Resources.libur
        Me.btnSplitTicket.Location = New System.Drawing.Point(926, 34)
        Me.btnSplitTicket.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSplitTicket.Name = "btnSplitTicket"
        Me.btnSplitTicket.Size = New System.Drawing.Size(119, 64)
        Me.btnSplitTicket.TabIndex = 14
        Me.btnSplitTicket.Text = "Split Ticket"
        '
        'btnCheckinNew
        '
        Me.btnCheckinNew.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckinNew.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCheckinNew.Appearance.Options.UseFont = True
        Me.btnCheckinNew.Appearance.Options.UseForeColor = True
        Me.btnCheckinNew.Image = Global.ZenneRix.My.Resources.Resources._42583_motor_boat_icon
        Me.btnCheckinNew.Location = New System.Drawing.Point(168, 106)
        Me.btnCheckinNew.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCheckinNew.Name = "btnCheckinNew"
        Me.btnCheckinNew.Size = New System.Drawing.Size(121, 64)
        Me.btnCheckinNew.TabIndex = 15
        Me.btnCheckinNew.Text = "CheckIn*"
        '
        'btnEditPreeBookingNewJorney
        '
        Me.btnEditPreeBookingNewJorney.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditPreeBookingNewJorney.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnEditPreeBookingNewJorney.Appearance.Options.UseFont = True
        Me.btnEditPreeBookingNewJorney.Appearance.Options.UseForeColor = True
        Me.btnEditPreeBookingNewJorney.Image = Global.ZenneRix.My.Resources.Resources.btnNew
        Me.btnEditPreeBookingNewJorney.Location = New System.Drawing.Point(27, 106)
        Me.btnEditPreeBookingNewJorney.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnEditPreeBookingNewJorney.Name = "btnEditPreeBookingNewJorney"
        Me.btnEditPreeBookingNewJorney.Size = New System.Drawing.Size(134, 64)
        Me.btnEditPreeBookingNewJorney.TabIndex = 16
        Me.btnEditPreeBookingNewJorney.Text = "Edit Booking*"
        '
        'frmKonfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 194)
        Me.Controls.Add(Me.btnEditPreeBookingNewJorney)
        Me.Controls.Add(Me.btnCheckinNew)
        Me.Controls.Add(Me.btnSplitTicket)
        Me.Controls.Add(Me.SimpleButton5)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnPrintAll)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmKonfirm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Konfirm"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSplitTicket As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckinNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditPreeBookingNewJorney As DevExpress.XtraEditors.SimpleButton
End Class
