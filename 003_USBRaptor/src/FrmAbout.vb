Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = FrmMain.Icon
        Label1.Text = "USB Raptor " & Application.ProductVersion
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        CheckForNewVersion()
    End Sub

    ''' <summary>
    ''' Shows the terms without the language picker and without touching the main form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DisclaimerCalledFromAbout = True
        FrmDisclaimer.ShowDialog()
        FrmDisclaimer.Dispose()
        DisclaimerCalledFromAbout = False
    End Sub
End Class
