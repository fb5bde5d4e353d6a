<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDirectCheckinNewJourney
    Inherits frmDirectCheckin

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.Text = "Direct Check-In New Journey"
        '
        'frmDirectCheckinNewJourney
        '
        Me.Name = "frmDirectCheckinNewJourney"
        Me.Text = "Direct Check-In New Journey"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
