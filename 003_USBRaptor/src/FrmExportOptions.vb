Public Class FrmExportOptions
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Set before the export runs so the choice is already in place.
        ExportPasswordToo = CheckBox1.Checked
        FrmMain.ExportSettings()
        Me.Close()
    End Sub

    Private Sub FrmExportOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = FrmMain.Icon
        Me.ShowInTaskbar = False
        ' Centres this dialog on FrmMain: main 600 wide at 100, dialog 440 wide gives 180.
        Me.Left = FrmMain.Left - ((Me.Width - FrmMain.Width) / 2)
        Me.Top = FrmMain.Top - ((Me.Height - FrmMain.Height) / 2)
        Me.MaximumSize = Me.Size
        Me.MinimumSize = Me.Size
    End Sub

End Class
