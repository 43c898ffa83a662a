Public Class FrmDonate
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' RadioButton1 starts checked, so the personal page opens unless the company option was
        ' picked. The page opens in the default browser.
        If RadioButton1.Checked Then
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=PERSONAL_BUTTON_ID")
        Else
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=COMPANY_BUTTON_ID")
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the same pages as the OK button but leaves the dialog open.
    ''' </summary>
    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        If RadioButton1.Checked Then
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=PERSONAL_BUTTON_ID")
        Else
            Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=COMPANY_BUTTON_ID")
        End If
    End Sub

    Private Sub FrmDonate_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
