Imports System.Net
Imports System.ComponentModel
Public Class frmUpdateSistem
    Private Sub btnDownload_Click(sender As System.Object, e As System.EventArgs) Handles btnDownload.Click
        'Download Database terlebih dahulu
        If ckDatabaseEngine.Checked Then
            ' The database is fetched synchronously into a .tmp file first, so the existing
            ' Test.accdb is only replaced after the whole download has succeeded.
            Try
                Dim clientDB As New System.Net.WebClient
                clientDB.DownloadFile("https://updates.example/updatepatch/Test.accdb", "E:\Test.accdb.tmp")
                ' File.Move throws if the target already exists, so any current Test.accdb is
                ' deleted first.
                Dim Files As String() = System.IO.Directory.GetFiles("E:\", "Test.accdb")
                If Files.Length > 0 Then
                    For i = 0 To Files.Length - 1
                        System.IO.File.Delete(Files(i))
                    Next
                End If
                System.IO.File.Move("E:\Test.accdb.tmp", "E:\Test.accdb")
            Catch ex As Exception
                PesanProses("Harbor Update System" & vbCrLf & "Download Database gagal." & vbCrLf & ex.Message)
                ' Leaving here means the executable is never downloaded when the database step
                ' fails.
                Exit Sub
            End Try

        End If
        Dim client As WebClient = New WebClient
        AddHandler client.DownloadProgressChanged, New DownloadProgressChangedEventHandler(AddressOf client_ProgressChanged)
        AddHandler client.DownloadFileCompleted, New AsyncCompletedEventHandler(AddressOf client_DownloadCompleted)
        client.DownloadFileAsync(New Uri("https://updates.example/updatepatch/ZenneRix.exe"), "E:\ZenneRix.exe")
        btnDownload.Text = "Downloading..."
        ' The button stays disabled until client_DownloadCompleted re-enables it, so a second
        ' download cannot start meanwhile.
        btnDownload.Enabled = False
    End Sub

    Private Sub client_ProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        Dim bytesIn As Double = Double.Parse(e.BytesReceived.ToString())
        Dim totalBytes As Double = Double.Parse(e.TotalBytesToReceive.ToString())
        ' For example, 512 of 2048 bytes gives 25, which truncates to a bar value of 25.
        Dim percentage As Double = bytesIn / totalBytes * 100

        ' When the server sends no length, the total is not positive, so the bar is left
        ' unchanged.
        If totalBytes > 0 Then
            Me.ProgressBar1.Value = Integer.Parse(Math.Truncate(percentage).ToString())
        End If
    End Sub

    Private Sub client_DownloadCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        ' A cancelled and a failed download are handled alike: the button is restored and nothing
        ' is launched.
        If e.Cancelled OrElse e.Error IsNot Nothing Then
            PesanProses("Harbor Update System" & vbCrLf & "Download File Update gagal.")
            btnDownload.Text = "Download"
            btnDownload.Enabled = True
            Exit Sub
        End If
        PesanProses("Harbor Update System" & vbCrLf & "Download File Update sukses.")
        btnDownload.Text = "Download"
        btnDownload.Enabled = True
        ' UpdateSistem.exe is started only after a successful download.
        System.Diagnostics.Process.Start("UpdateSistem.exe")
    End Sub
End Class
