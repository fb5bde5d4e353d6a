''' <summary>
''' Form with an empty load handler, so it adds no behavior.
''' </summary>
Public Class frmBandedtesting

    Private Sub frmBandedtesting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
