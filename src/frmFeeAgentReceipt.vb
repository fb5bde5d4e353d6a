''' <summary>
''' Generates a random nine-digit PIN on load, and on download replaces the sysoffice_pin rows with
''' that PIN plus the current ticket number and agent name before opening the PIN print dialog.
''' </summary>
Public Class frmFeeAgentReceipt
    Dim generator As New Random
    Private Sub frmFeeAgentReceipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' D9 keeps leading zeros, so 42 becomes 000000042.
        lblrandom.Text = NextPinValue(999999999).ToString("D9")
    End Sub

    Private Shared Function NextPinValue(ByVal maxExclusive As Integer) As Integer
        Dim range As ULong = CULng(maxExclusive)
        ' Largest multiple of range within 2^32: 4 × 999999999 = 3999999996, so draws at or above
        ' it are retried and every remainder stays equally likely.
        Dim limit As ULong = (4294967296UL \ range) * range
        Dim bytes(3) As Byte
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Do
                rng.GetBytes(bytes)
                Dim value As ULong = CULng(BitConverter.ToUInt32(bytes, 0))
                If value < limit Then
                    Return CInt(value Mod range)
                End If
            Loop
        End Using
    End Function

    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click
        EksekusiQuerySQL("delete from sysoffice_pin")
        sSql = "insert into sysoffice_pin values ('" & lblrandom.Text & "','" & Replace(xTicketNumber, "'", "''") & "','" & Replace(xNamaAgentGlobal, "'", "''") & "')"
        EksekusiQuerySQL(sSql)

        sSql = "insert into sysoffice_pin values ('', '" & lblrandom.Text & "','" & Replace(xTicketNumber, "'", "''") & "','" & Replace(xNamaAgentGlobal, "'", "''") & "')"
        EksekusiQuery(sSql)

        frmCetakPin.ShowDialog()


    End Sub
End Class
