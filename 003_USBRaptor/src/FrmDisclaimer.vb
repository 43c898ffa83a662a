' Shows the terms text with a confirm checkbox and, unless opened from the About form, lets the
' user pick an interface language first. The shared DisclaimerCalledFromAbout flag decides both
' what Load sets up and whether FormClosing undoes it. Load remembers whether FrmMain's enable
' checkbox was ticked, clears it and hides the tray icon, so the tool stays paused while this form
' is open; FormClosing ticks the checkbox again. Choosing a language stores its code in the
' registry, and Button14 reads that code, writes the matching resource text to activelang.dat and
' reloads the texts.
Option Explicit On
Imports System.IO.Ports
Imports System.IO
Imports Microsoft.Win32


Public Class FrmDisclaimer
    ''' <summary>
    ''' Saves TermsAccepted as False under the Raptor/Setting registry key, then closes FrmMain,
    ''' this form, FrmAbout and FrmNotification, in that order.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveSetting("Raptor", "Setting", "TermsAccepted", False) 'Terms and conditions not confirmed
        FrmMain.Close()
        Me.Close()
        FrmAbout.Close()
        FrmNotification.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        ' Button1 can be pressed only while the box is ticked; the text box is disabled at the
        ' same time and enabled again when the tick is removed.
        If CheckBox1.Checked Then
            Button1.Enabled = True
            RichTextBox1.Enabled = False
        Else
            Button1.Enabled = False
            RichTextBox1.Enabled = True
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sets the shared flag for the running session and stores it for later starts; the tray
        ' icon hidden in Load is shown again only after Close has run FormClosing.
        TermsAccepted = True
        SaveSetting("Raptor", "Setting", "TermsAccepted", True) 'Terms and conditions confirmed
        Me.Close()
        FrmMain.NtIcn.Visible = True
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
    End Sub

    ''' <summary>
    ''' Set in Load when FrmMain's enable checkbox was ticked, so that FormClosing can tick it
    ''' again; cleared once it has been restored.
    ''' </summary>
    Dim USBRaptorWasEnabled As Boolean = False
    Dim TextScrolled As Boolean = False
    Private Sub FrmDisclaimer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Skipped when the form was opened from About, because Load then neither clears the
        ' checkbox nor records anything.
        If Not DisclaimerCalledFromAbout Then
            If USBRaptorWasEnabled Then
                USBRaptorWasEnabled = False
                FrmMain.ChkEnableUSBRaptor.Checked = True
            End If
        End If
    End Sub

    Private Sub FrmDisclaimer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
        If Not DisclaimerCalledFromAbout Then
            ComboBox5.Visible = True
            ComboBox5.Text = "English"
            Button14.Visible = True
            If FrmMain.ChkEnableUSBRaptor.Checked Then
                USBRaptorWasEnabled = True
                FrmMain.ChkEnableUSBRaptor.Checked = False
            End If
            ' An error while hiding the tray icon is ignored, so the rest of Load still runs.
            Try
                FrmMain.NtIcn.Visible = False
            Catch ex As Exception
            End Try
            If FrmMain.Visible Then
                ' Centres this form over FrmMain. For example, with FrmMain at Left 100 and Width
                ' 600 and this form 400 wide, Left becomes 100 + (600 - 400) / 2 = 200. When
                ' FrmMain is hidden, the form keeps its designer position.
                Me.Left = FrmMain.Left + (FrmMain.Width - Me.Width) / 2
                Me.Top = FrmMain.Top + (FrmMain.Height - Me.Height) / 2
            Else
            End If
        Else
            ' Opened from About, the form shows only the terms, without the language box and its
            ' button.
            ComboBox5.Visible = False
            Button14.Visible = False
        End If
        
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' After this form closes, End terminates the whole application at once.
        Me.Close()
        End
        FrmMain.Close()

    End Sub
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closing without accepting still runs FormClosing, which ticks the enable checkbox again
        ' if Load cleared it.
        Me.Close()
    End Sub


    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Depends on ComboBox5_SelectedIndexChanged having stored the language code first. The
    ''' registry value, which defaults to EN, decides which resource is written, not the text shown
    ''' in the combo box.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Copies the chosen name to FrmMain's own language box, so both forms show the same
        ' choice.
        FrmMain.ComboBox5.Text = ComboBox5.Text
        Dim SelectedLanguage As String = GetSetting("Raptor", "Setting", "SelectedLanguage", "EN")

        If SelectedLanguage = "EN" Then
            Try
                ' Each branch writes one language's resource text as UTF-8 to activelang.dat
                ' beside the executable, replacing earlier content. A failed write is ignored here
                ' and caught by the check below. A code with no branch writes nothing, so the
                ' check then fails unless an earlier file happens to match.
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.EN)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch
            End Try

        ElseIf SelectedLanguage = "GR" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.GR)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "ES" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.ES)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "HU" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.HU)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "FR" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.FR)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "SK" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.SK)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "DE" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.DE)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "PL" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.PL)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "PT" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.PT)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "RU" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.RU)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "ZN" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.ZN)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "IT" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.IT)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try


        ElseIf SelectedLanguage = "VI" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.VI)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "KO" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.KO)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "TR" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.TR)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try

        ElseIf SelectedLanguage = "NL" Then

            Try
                Dim b() As Byte = System.Text.Encoding.UTF8.GetBytes(My.Resources.NL)
                My.Computer.FileSystem.WriteAllBytes(Application.StartupPath & "\activelang.dat", b, False)
            Catch

            End Try
        Else

        End If
        ' The texts are loaded only when the file holds the chosen language, so that a failed write
        ' loads no file left from an earlier choice.
        If File.Exists(Application.StartupPath & "\activelang.dat") AndAlso File.ReadAllText(Application.StartupPath & "\activelang.dat") = My.Resources.ResourceManager.GetString(SelectedLanguage) Then
            ' Runs, for example, for code RU when the file text equals
            ' ResourceManager.GetString("RU"). This works because the resource names are the same
            ' as the stored codes, and UTF8.GetBytes writes no byte order mark, so ReadAllText
            ' decodes the file back to the same string. The donation message box is shown only
            ' after the texts have been loaded.
            LoadTexts()
            MessageBox.Show(Me, msgPleaseDonate & vbCrLf & mgsDonationExplain1 & vbCrLf & mgsDonationExplain2, "USB Raptor", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
        End If
        End Sub

   
    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' Maps each displayed name to the two-letter code that Button14 later reads. These codes
        ' must match the resource names used there. A name not listed saves nothing, and More...
        ' opens the contribution dialog modally without changing the setting.
        If ComboBox5.SelectedItem.ToString = "English" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "EN")
        ElseIf ComboBox5.SelectedItem.ToString = "German" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "DE")
        ElseIf ComboBox5.SelectedItem.ToString = "Spanish" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "ES")
        ElseIf ComboBox5.SelectedItem.ToString = "Hungarian" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "HU")
        ElseIf ComboBox5.SelectedItem.ToString = "French" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "FR")
        ElseIf ComboBox5.SelectedItem.ToString = "Slovak" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "SK")
        ElseIf ComboBox5.SelectedItem.ToString = "Greek" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "GR")
        ElseIf ComboBox5.SelectedItem.ToString = "Polish" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "PL")
        ElseIf ComboBox5.SelectedItem.ToString = "Portuguese" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "PT")
        ElseIf ComboBox5.SelectedItem.ToString = "Italian" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "IT")
        ElseIf ComboBox5.SelectedItem.ToString = "Chinese" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "ZN")
        ElseIf ComboBox5.SelectedItem.ToString = "Russian" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "RU")
        ElseIf ComboBox5.SelectedItem.ToString = "Korean" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "KO")
        ElseIf ComboBox5.SelectedItem.ToString = "Turkish" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "TR")
        ElseIf ComboBox5.SelectedItem.ToString = "Vietnamese" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "VI")
        ElseIf ComboBox5.SelectedItem.ToString = "Dutch" Then
            SaveSetting("Raptor", "Setting", "SelectedLanguage", "NL")
        ElseIf ComboBox5.SelectedItem.ToString = "More..." Then
            FrmContributeLanguage.ShowDialog()
        End If
    End Sub


    Private Sub RichTextBox1_VScroll(sender As Object, e As EventArgs) Handles RichTextBox1.VScroll

    End Sub
End Class
