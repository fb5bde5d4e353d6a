' On form load, hands a fixed PDF path to the shell's print verb, so the associated application
' prints it.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Public Class rptTestingPrint

    Private Sub rptTestingPrint_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sInfo As New ProcessStartInfo()
        ' Verbs such as print only work with shell execution enabled.
        sInfo.UseShellExecute = True
        sInfo.Verb = "print"
        sInfo.WindowStyle = ProcessWindowStyle.Hidden
        sInfo.FileName = "E:\\boarding.pdf"
        Process.Start(sInfo)

    End Sub

  
End Class
