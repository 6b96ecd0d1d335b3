''' <summary>
''' Downloads one file in the background over .NET's WebClient and tells UpdateForm its size, the
''' bytes received so far, the end and any failure.
''' </summary>
Public Class Downloader
    Public Event FileDownloadSizeObtained(ByVal iFileSize As Long)
    Public Event AmountDownloadedChanged(ByVal iBytesReceived As Integer)
    Public Event FileDownloadComplete()
    Public Event FileDownloadFailed(ByVal ex As Exception)
    Private WithEvents client As New Net.WebClient
    Private sizeObtained As Boolean

    Public Sub DownloadAsync(ByVal url As String, ByVal savePath As String)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(savePath))
        client.DownloadFileAsync(New Uri(url), savePath)
    End Sub

    Private Sub client_DownloadProgressChanged(ByVal sender As Object, ByVal e As Net.DownloadProgressChangedEventArgs) Handles client.DownloadProgressChanged
        If Not sizeObtained AndAlso e.TotalBytesToReceive > 0 Then
            sizeObtained = True
            RaiseEvent FileDownloadSizeObtained(e.TotalBytesToReceive)
        End If
        RaiseEvent AmountDownloadedChanged(CInt(e.BytesReceived))
    End Sub

    Private Sub client_DownloadFileCompleted(ByVal sender As Object, ByVal e As ComponentModel.AsyncCompletedEventArgs) Handles client.DownloadFileCompleted
        If e.Error IsNot Nothing Then RaiseEvent FileDownloadFailed(e.Error) Else RaiseEvent FileDownloadComplete()
    End Sub
End Class
