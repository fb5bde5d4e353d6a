<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectBookingNewJourney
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
        Me.lblCaption.Text = "Pre-Booking New Journey"
        '
        'frmDirectBookingNewJourney
        '
        Me.Name = "frmDirectBookingNewJourney"
        Me.Text = "PreBooking New Journey"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
