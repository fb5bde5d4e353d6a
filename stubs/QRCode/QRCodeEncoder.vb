' Stand-in for MessagingToolkit.QRCode (QRCodeEncoder, the one type the program calls).
' The QR symbol itself is made by the NuGet package QRCoder; this draws its modules as a Bitmap.
Imports QRCoder

Namespace MessagingToolkit.QRCode.Codec
    Public Class QRCodeEncoder
        ' The callers set no options, so every symbol is made at level M, 4 pixels a module.
        Private Const Skala As Integer = 4

        ''' <summary>Returns a QR code image that reads back as content.</summary>
        Public Function Encode(content As String) As System.Drawing.Bitmap
            Using gen As New QRCodeGenerator()
                Using data As QRCodeData = gen.CreateQrCode(content, QRCodeGenerator.ECCLevel.M)
                    Dim rows = data.ModuleMatrix
                    Dim n As Integer = rows.Count
                    Dim bmp As New System.Drawing.Bitmap(n * Skala, n * Skala)
                    Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(bmp)
                        g.Clear(System.Drawing.Color.White)
                        For y = 0 To n - 1
                            For x = 0 To n - 1
                                If rows(y)(x) Then g.FillRectangle(System.Drawing.Brushes.Black, x * Skala, y * Skala, Skala, Skala)
                            Next
                        Next
                    End Using
                    Return bmp
                End Using
            End Using
        End Function
    End Class
End Namespace
