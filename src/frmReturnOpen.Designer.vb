<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReturnOpen
    Inherits frmCheckIn

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.Text = "Return Open"
        '
        'frmReturnOpen
        '
        Me.Name = "frmReturnOpen"
        Me.Text = "Return Open"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
