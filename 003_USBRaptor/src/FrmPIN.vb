''' <summary>
''' A settings dialog for editing the PIN variable declared outside this form and whether it is
''' shown unmasked, persisting both under the "Raptor"/"Setting" registry keys. Load centres it over
''' FrmMain, locks its size, fills the box from PIN, then Populate restores the unmask choice. OK
''' writes both values and closes; Cancel closes without saving.
''' </summary>
Public Class FrmPIN

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The shared PIN is updated before saving, so other code sees the new value straight away.
        PIN = MaskedTextBox1.Text
        SaveSetting("Raptor", "Setting", "PIN", PIN)
        SaveSetting("Raptor", "Setting", "UnMaskPIN", CheckBox1.Checked)
        Close()
        Dispose()
    End Sub

    Private Sub FrmPIN_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Icon = FrmMain.Icon
        ShowInTaskbar = False
        ' Centres over FrmMain: with FrmMain 600 wide and this form 300, Left becomes FrmMain.Left
        ' + 150.
        Left = FrmMain.Left - (Width - FrmMain.Width) / 2
        Top = FrmMain.Top - (Height - FrmMain.Height) / 2
        ' Equal minimum and maximum sizes stop the dialog from being resized.
        MaximumSize = Size
        MinimumSize = Size
        MaskedTextBox1.Text = PIN
        Populate()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
        Dispose()
    End Sub


    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            MaskedTextBox1.PasswordChar = vbNullChar
            MaskedTextBox1.UseSystemPasswordChar = False
        Else
            MaskedTextBox1.PasswordChar = "*"c
            MaskedTextBox1.UseSystemPasswordChar = True
        End If
    End Sub

    Sub Populate()
        Dim thisUnmask As Boolean
        ' Defaults to True when nothing is stored, so the PIN starts unmasked; the stored text
        ' "True" or "False" converts to Boolean.
        thisUnmask = GetSetting("Raptor", "Setting", "UnMaskPIN", True)
        CheckBox1.Checked = thisUnmask
        If thisUnmask = True Then
            MaskedTextBox1.PasswordChar = vbNullChar
            MaskedTextBox1.UseSystemPasswordChar = False
        Else
            MaskedTextBox1.PasswordChar = "*"c
            MaskedTextBox1.UseSystemPasswordChar = True
        End If
    End Sub

    Private Sub FrmPIN_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
    End Sub

    ''' <summary>
    ''' Runs after each key release, so clearing the box disables OK.
    ''' </summary>
    Private Sub MaskedTextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles MaskedTextBox1.KeyUp
        If MaskedTextBox1.Text = "" Then
            Button1.Enabled = False
        Else
            Button1.Enabled = True
        End If
    End Sub

    Private Sub PicBoxEggs_Click(sender As Object, e As EventArgs) Handles PicBoxEggs.Click

    End Sub
End Class
