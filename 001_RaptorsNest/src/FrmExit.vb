Public Class FrmExit
    ''' <summary>
    ''' Exit does what DefaultExitAction 1 does. With the box ticked the choice is saved, and Form1
    ''' reads it at its next load.
    ''' </summary>
    Private Sub ThirteenButton1_Click(sender As Object, e As EventArgs) Handles ThirteenButton1.Click
        If ThirteenCheckBox1.Checked Then SaveSetting("RaptorsNest", "Settings", "DefaultExitAction", 1)
        Me.Close()
        Form1.Close()
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Hide to tray does what DefaultExitAction 2 does.
    ''' </summary>
    Private Sub ThirteenButton2_Click(sender As Object, e As EventArgs) Handles ThirteenButton2.Click
        If ThirteenCheckBox1.Checked Then SaveSetting("RaptorsNest", "Settings", "DefaultExitAction", 2)
        Me.Close()
        FrmDiagnostics.Close()
        Form1.ShowInTaskbar = False
        Form1.Visible = False
    End Sub

    Private Sub ThirteenButton3_Click(sender As Object, e As EventArgs) Handles ThirteenButton3.Click
        Me.Close()
    End Sub
End Class
