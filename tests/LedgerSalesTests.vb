Imports ZenneRix

''' <summary>Ledger, expense, report and Sales/Owner jobs (45-56), run from frmUtama as a user runs them.</summary>
Public Class LedgerSalesTests
    Private ReadOnly Utama As frmUtama

    Public Sub New()
        UseLocalServer()
        Utama = Global.ZenneRix.My.MyProject.Forms.frmUtama
    End Sub
End Class
