''' <summary>
''' Restores the panel's screen position from the VB settings store and saves it back only when
''' ThirteenButton2 is clicked, just before closing. It also titles ThirteenForm1 with the shared
''' ComputerName.
''' </summary>
Public Class FrmPanel
    Private Sub FrmPanel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' GetSetting returns text that is implicitly converted for Top and Left, and an absent key
        ' falls back to 5.
        Me.Top = GetSetting("RaptorsNest", "Settings", "PanelWindowTop", 5)
        Me.Left = GetSetting("RaptorsNest", "Settings", "PanelWindowLeft", 5)
    End Sub

    Private Sub FrmPanel_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
    End Sub

    Private Sub ThirteenButton2_Click(sender As Object, e As EventArgs) Handles ThirteenButton2.Click
        ' This is the only place the position is saved, so closing the form any other way keeps
        ' the previously stored values.
        SaveSetting("RaptorsNest", "Settings", "PanelWindowTop", Me.Top)
        SaveSetting("RaptorsNest", "Settings", "PanelWindowLeft", Me.Left)
        Me.Close()
    End Sub
    Private Sub FrmPanel_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Rereads the same keys as Load, so the stored position is applied again once the form is
        ' visible.
        Me.Top = GetSetting("RaptorsNest", "Settings", "PanelWindowTop", 5)
        Me.Left = GetSetting("RaptorsNest", "Settings", "PanelWindowLeft", 5)
        ThirteenForm1.Text = ComputerName
        ' Under Mono, Form1's early label changes leave PictureBox1 stacked over the x; showing the x again puts it back on top.
        ThirteenButton2.Visible = False
        ThirteenButton2.Visible = True
    End Sub

    Private Sub ThirteenForm1_Click(sender As Object, e As EventArgs) Handles ThirteenForm1.Click

    End Sub

    Private Sub FrmPanel_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged
    End Sub
End Class
