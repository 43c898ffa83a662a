''' <summary>
''' Warning dialog that copies WarnText and WarnStatus into its two labels when it loads, and closes
''' when ThirteenButton2 is clicked.
''' </summary>
Public Class FrmWarnMessage
    Private Sub ThirteenForm1_Click(sender As Object, e As EventArgs) Handles ThirteenForm1.Click

    End Sub

    Private Sub ThirteenButton2_Click(sender As Object, e As EventArgs) Handles ThirteenButton2.Click
        Me.Close()
    End Sub

    Private Sub FrmWarnMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.StartPosition = FormStartPosition.CenterScreen
        ' WarnText and WarnStatus must be set before loading.
        lblWarnText.Text = WarnText
        ' The labels are filled only here, so later changes to either value show only when the
        ' form loads again.
        lblWarnStatus.Text = WarnStatus

    End Sub
End Class
