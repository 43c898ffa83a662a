''' <summary>
''' Announces a newer version. On load it takes the main form's icon and shows the update text with
''' RemoteVersion and the download text; clicking the link opens DownloadLink.
''' </summary>
Public Class FrmUpdateNotification
    Private Sub FrmUpdateNotification_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = FrmMain.Icon
        Label1.Text = msgRaptorUpdate & " " & RemoteVersion
        LinkLabel1.Text = msgDownload
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start(DownloadLink)
    End Sub
End Class
