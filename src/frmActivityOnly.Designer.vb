<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivityOnly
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
        Me.lblCaption.Text = "Activity Only"
        '
        'frmActivityOnly
        '
        Me.Name = "frmActivityOnly"
        Me.Text = "Activity Only"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
