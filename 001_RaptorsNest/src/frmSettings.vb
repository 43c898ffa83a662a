' Settings dialog that loads the shared settings into its controls when it opens and writes them
' back only when the save button is clicked. Saving pushes the name and visibility flags straight
' onto controls of Form1 and FrmPanel, stores the tray option with SaveSetting, then resets
' Form1's lost timer and status before closing. The other button closes without changing any
' shared value.
Imports System.Windows.Forms

Public Class FrmSettings

  Private Sub ThirteenButton1_Click(sender As Object, e As EventArgs) Handles ThirteenButton1.Click
    Me.Close()
  End Sub

  Private Sub ThirteenButton2_Click(sender As Object, e As EventArgs) Handles ThirteenButton2.Click
    ' The uppercased name is shown in three places: Label9, the panel title and the tray icon
    ' tooltip.
    ComputerName = UCase(ThirteenTextBox1.Text)
    Form1.Label9.Text = ComputerName
    FrmPanel.ThirteenForm1.Text = ComputerName
    ' Takes Label9's width as it is after the new text has been set.
    Form1.lblActiveIndicator0.Width = Form1.Label9.Width
    Form1.NotyIcon.Text = "Raptor's Nest" & vbNewLine & ComputerName
    If ThirteenCheckBox1.Checked Then
      ShowInformational = True
      Form1.Panel1.Visible = True
    Else
      ShowInformational = False
      Form1.Panel1.Visible = False
    End If
    If ThirteenCheckBox2.Checked Then
      ShowLastCode = True
      Form1.lblMesgText.Visible = True
    Else
      ShowLastCode = False
      Form1.lblMesgText.Visible = False
    End If
    If ThirteenCheckBox3.Checked Then
      WarnWhenUnlocked = True
    Else
      WarnWhenUnlocked = False
    End If
    If ThirteenCheckBox6.Checked Then
      WarnWhenLost = True
    Else
      WarnWhenLost = False
    End If
    If ThirteenCheckBox4.Checked Then
      MessageWhenUnlocked = True
    Else
      MessageWhenUnlocked = False
    End If
    If ThirteenCheckBox5.Checked Then
      MessageWhenLost = True
    Else
      MessageWhenLost = False
    End If
    If ThirteenCheckBox7.Checked Then
      ' In this file, only this option is written to storage; the other flags live only in the
      ' shared variables.
      SaveSetting("RaptorsNest", "Settings", "StartInSystemTray", True)
    Else
      SaveSetting("RaptorsNest", "Settings", "StartInSystemTray", False)
    End If
    StartInSystemTray = ThirteenCheckBox7.Checked
    Form1.RelocatePics()
    ' Every save stops TmrLost and sets the status to Inactive, whether or not anything changed.
    Form1.TmrLost.Enabled = False
    Form1.lblStatus.Text = "Inactive"
    Form1.Centerlbl()

    Me.Close()
  End Sub


  Private Sub FrmSettings_Load(sender As Object, e As EventArgs) Handles Me.Load
    ' Setting the maximum and minimum to the same size stops the dialog from being resized.
    Me.MaximumSize = Me.Size
    Me.MinimumSize = Me.Size
    ' Centers the dialog over Form1.
    Me.Top = Form1.Top + (Form1.Height - Me.Height) / 2
    Me.Left = Form1.Left + (Form1.Width - Me.Width) / 2
    ThirteenTextBox1.Text = ComputerName
    ThirteenCheckBox1.Checked = ShowInformational
    ThirteenCheckBox2.Checked = ShowLastCode
    ' Called directly so checkbox 2's enabled state and color match the loaded value, even if
    ' setting Checked raised no event.
    ThirteenCheckBox1_CheckedChanged(Nothing)
    ThirteenCheckBox3.Checked = WarnWhenUnlocked
    ThirteenCheckBox6.Checked = WarnWhenLost
    ThirteenCheckBox4.Checked = MessageWhenUnlocked
    ThirteenCheckBox5.Checked = MessageWhenLost
    ThirteenCheckBox7.Checked = StartInSystemTray
  End Sub

  ''' <summary>
  ''' Checkbox 2 can only be changed while checkbox 1 is checked; otherwise it is disabled and
  ''' grayed.
  ''' </summary>
  Private Sub ThirteenCheckBox1_CheckedChanged(sender As Object) Handles ThirteenCheckBox1.CheckedChanged
    If ThirteenCheckBox1.Checked = True Then
      ThirteenCheckBox2.Enabled = True
      ThirteenCheckBox2.ForeColor = Color.White
    Else
      ThirteenCheckBox2.Enabled = False
      ThirteenCheckBox2.ForeColor = Color.Gray
    End If
  End Sub

  Private Sub ThirteenCheckBox4_CheckedChanged(sender As Object) Handles ThirteenCheckBox4.CheckedChanged

  End Sub

  Private Sub ThirteenForm1_Click(sender As Object, e As EventArgs) Handles ThirteenForm1.Click

  End Sub
End Class
