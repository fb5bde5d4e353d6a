<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectCheckin
    Inherits frmDirectBooking

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.Text = "Direct Check-In"
        '
        'frmDirectCheckin
        '
        Me.Name = "frmDirectCheckin"
        Me.Text = "Direct Check-In"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
