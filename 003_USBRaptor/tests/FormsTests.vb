Imports System.Reflection
Imports USB_Raptor

''' <summary>
''' Start leaves TermsAccepted True saved alongside the given settings, as the export test's lines
''' show. Reset with no arguments leaves the terms unaccepted, so Show brings the terms up modally.
''' </summary>
Public Class FormsTests

    <Fact>
    Sub FirstStartAsksForTheTermsUntilTheyAreAccepted()
        Reset()
        ' On a first start the load shows the terms modally; the main checkbox and the tray icon
        ' stay off until they are accepted.
        WithDialog(Sub() Show(),
                   Sub()
                       Dim Terms = Forms.FrmDisclaimer
                       Assert.False(Forms.FrmMain.ChkEnableUSBRaptor.Checked)
                       Assert.False(Forms.FrmMain.NtIcn.Visible)
                       ' The accept button is enabled only while CheckBox1 is ticked.
                       Assert.False(Terms.Button1.Enabled)
                       Terms.CheckBox1.Checked = True
                       Assert.True(Terms.Button1.Enabled)
                       Terms.Button1.PerformClick()
                   End Sub)
        Assert.True(Forms.FrmMain.ChkEnableUSBRaptor.Checked)
        Assert.True(Forms.FrmMain.NtIcn.Visible)
        Assert.Equal("True", Setting("TermsAccepted"))
        ' Accepting without choosing a language saves EN.
        Assert.Equal("EN", Setting("SelectedLanguage"))

        Dim Asked As Boolean
        Reset("TermsAccepted", "True")
        ' With the terms accepted, no FrmDisclaimer is open 200 ms after the start.
        WithDialog(Sub() Show(), Sub() Asked = Application.OpenForms.OfType(Of FrmDisclaimer)().Any())
        Assert.False(Asked)
    End Sub

    <Fact>
    Sub AboutShowsTheTermsWithoutTheLanguagePickerAndLeavesTheMainWindowAlone()
        Dim Main = Start()
        WithDialog(Sub() Main.Button5.PerformClick(),
                   Sub()
                       ' Nested WithDialog: the inner timer answers the terms dialog opened inside
                       ' About's own modal loop.
                       WithDialog(Sub() Forms.FrmAbout.Button2.PerformClick(),
                                  Sub()
                                      ' From About, the language picker and its button are hidden,
                                      ' and the main window's checkbox is untouched.
                                      Assert.False(Forms.FrmDisclaimer.ComboBox5.Visible)
                                      Assert.False(Forms.FrmDisclaimer.Button14.Visible)
                                      Assert.True(Main.ChkEnableUSBRaptor.Checked)
                                      Forms.FrmDisclaimer.Close()
                                  End Sub)
                       Forms.FrmAbout.Close()
                   End Sub)
        Assert.False(DisclaimerCalledFromAbout)
        Assert.True(Main.ChkEnableUSBRaptor.Checked)
        ' The terms shown from About save no language.
        Assert.Equal("", Setting("SelectedLanguage"))
    End Sub

    <Fact>
    Sub SetLanguageWritesTheFileShowsTheDonationMessageInItAndTheMainBoxFollows()
        Reset()
        Dim Message As Form = Nothing
        WithDialog(Sub() Show(),
                   Sub()
                       Dim Terms = Forms.FrmDisclaimer
                       ' Choosing German and pressing Button14 writes the DE resource to the
                       ' language file and shows a message box, which Topmost picks up.
                       Terms.ComboBox5.SelectedItem = "German"
                       WithDialog(Sub() Terms.Button14.PerformClick(),
                                  Sub()
                                      Message = Topmost()
                                      Message.Close()
                                  End Sub)
                       Terms.CheckBox1.Checked = True
                       Terms.Button1.PerformClick()
                   End Sub)
        Assert.Equal(Global.USB_Raptor.My.Resources.DE, IO.File.ReadAllText(LanguageFile))
        ' The texts are reloaded from the new file at once, so the module's messages are already
        ' German.
        Assert.Equal("Bitte unterstützen Sie USB Raptor mit einer Spende.", msgPleaseDonate)
        Assert.Equal("Neue Version verfügbar - zum Herunterladen hier klicken", msgUpdateClickAndDownload)
        ' Under Mono a message box is a form of type MessageBoxForm.
        Assert.Equal("MessageBoxForm", Message.GetType().Name)
        Assert.Equal("German", Forms.FrmMain.ComboBox5.Text)

        ' The next start reads the chosen language's texts.
        Reset("TermsAccepted", "True")
        ' A language file written before the start is what LoadTexts reads on load.
        IO.File.WriteAllText(LanguageFile, Global.USB_Raptor.My.Resources.FR)
        Show()
        Assert.Equal("Pensez à faire un don pour soutenir USB Raptor.", msgPleaseDonate)
    End Sub

    ' Every name in the language list writes the resource of its code, and every resource holds the six texts.
    <Theory>
    <InlineData("Chinese", "ZN")>
    <InlineData("English", "EN")>
    <InlineData("French", "FR")>
    <InlineData("Dutch", "NL")>
    <InlineData("German", "DE")>
    <InlineData("Greek", "GR")>
    <InlineData("Hungarian", "HU")>
    <InlineData("Italian", "IT")>
    <InlineData("Korean", "KO")>
    <InlineData("Slovak", "SK")>
    <InlineData("Spanish", "ES")>
    <InlineData("Polish", "PL")>
    <InlineData("Portuguese", "PT")>
    <InlineData("Russian", "RU")>
    <InlineData("Turkish", "TR")>
    <InlineData("Vietnamese", "VI")>
    Sub EachLanguageNameWritesItsOwnTexts(name As String, code As String)
        Reset()
        Dim Terms = Forms.FrmDisclaimer
        Terms.Show()
        Terms.ComboBox5.SelectedItem = name
        ' Selecting a name is enough to save its code; the file is written only when Button14 is
        ' pressed.
        Assert.Equal(code, Setting("SelectedLanguage"))
        WithDialog(Sub() Terms.Button14.PerformClick(), Sub() Topmost().Close())
        Dim Texts = IO.File.ReadAllText(LanguageFile)
        Assert.Equal(Global.USB_Raptor.My.Resources.ResourceManager.GetString(code), Texts)
        For Each Key In {"msgPleaseDonate=", "mgsDonationExplain1=", "mgsDonationExplain2=", "msgRaptorUpdate=", "msgDownload=", "msgUpdateClickAndDownload="}
            ' Putting vbLf before both strings makes each key match only at a line start,
            ' including the first line. Without it, "msgDownload=" would also match inside a
            ' longer key such as "xmsgDownload=".
            Assert.Contains(vbLf & Key, vbLf & Texts)
        Next
        Assert.Equal(name, Forms.FrmMain.ComboBox5.Text)
        Terms.Close()
    End Sub

    <Fact>
    Sub MoreInTheLanguageListOpensTheLanguagesWindowAndKeepsTheLanguage()
        Reset()
        Dim Terms = Forms.FrmDisclaimer
        Terms.Show()
        Terms.ComboBox5.SelectedItem = "German"
        Dim Opened As Form = Nothing
        ' More... opens FrmContributeLanguage modally, and the saved language stays DE.
        WithDialog(Sub() Terms.ComboBox5.SelectedItem = "More...",
                   Sub()
                       Opened = Topmost()
                       Opened.Close()
                   End Sub)
        Assert.IsType(Of FrmContributeLanguage)(Opened)
        Assert.Equal("DE", Setting("SelectedLanguage"))
        Terms.Close()
    End Sub

    <Fact>
    Sub DetectionListsTheInstancesThatAnswer()
        Dim Main = Start()
        Main.Button2.PerformClick()
        Dim Detect = Forms.FrmDetect
        ' Label1 shows this machine's first non-loopback IPv4 address, and LblTarget shows the
        ' same first three parts ending in 255.
        Assert.Equal(GetIPv4Address(), Detect.Label1.Text)
        Assert.Matches("^\d+\.\d+\.\d+\.255$", Detect.LblTarget.Text)
        ' Only loopback is a target here.
        If Not LocalIPAddress.StartsWith("127.") Then
            LocalIPAddress = "127.0.0.1"
            ScanTarget = "127.0.0.1"
        End If
        Detect.Button1.PerformClick()
        Pump(600)
        Assert.Equal({Environment.MachineName & "/" & GetIPv4Address()}, Detect.CheckedListBox1.Items.Cast(Of String)())
        Assert.Equal("1 found", Detect.Label3.Text)

        ' A second answer sent straight to the port is listed second, and the count follows.
        Main.UDPReportPresence("127.0.0.1", "!!Raptor OTHER-PC/127.0.0.2")
        Pump(400)
        Assert.Equal("OTHER-PC/127.0.0.2", Detect.CheckedListBox1.Items(1))
        Assert.Equal("2 found", Detect.Label3.Text)
    End Sub

    <Fact>
    Sub PinShowsTheSavedOneAndOkSavesItWhileCancelKeepsIt()
        ' UnMaskPIN False starts the PIN masked.
        Dim Main = Start("PIN", "2468", "UnMaskPIN", "False")
        WithDialog(Sub() Main.Button1.PerformClick(),
                   Sub()
                       Dim Dialog = Forms.FrmPIN
                       Assert.Equal("2468", Dialog.MaskedTextBox1.Text)
                       Assert.True(Dialog.MaskedTextBox1.UseSystemPasswordChar)
                       Dialog.CheckBox1.Checked = True
                       Assert.False(Dialog.MaskedTextBox1.UseSystemPasswordChar)
                       ' KeyUp is private and setting Text raises no key event, so the handler is
                       ' invoked directly. An empty PIN disables OK, and four digits enable it.
                       Dim KeyUp = GetType(FrmPIN).GetMethod("MaskedTextBox1_KeyUp", BindingFlags.NonPublic Or BindingFlags.Instance)
                       Dialog.MaskedTextBox1.Text = ""
                       KeyUp.Invoke(Dialog, {Dialog.MaskedTextBox1, New KeyEventArgs(Keys.Back)})
                       Assert.False(Dialog.Button1.Enabled)
                       Dialog.MaskedTextBox1.Text = "1357"
                       KeyUp.Invoke(Dialog, {Dialog.MaskedTextBox1, New KeyEventArgs(Keys.D7)})
                       Assert.True(Dialog.Button1.Enabled)
                       ' OK saves the PIN, saves the unmask choice from CheckBox1 and updates the
                       ' module's PIN.
                       Dialog.Button1.PerformClick()
                   End Sub)
        Assert.Equal("1357", Setting("PIN"))
        Assert.Equal("True", Setting("UnMaskPIN"))
        Assert.Equal(1357, PIN)

        WithDialog(Sub() Main.Button1.PerformClick(),
                   Sub()
                       Assert.Equal("1357", Forms.FrmPIN.MaskedTextBox1.Text)
                       Forms.FrmPIN.MaskedTextBox1.Text = "9999"
                       ' Button2 cancels, so the typed 9999 is not saved.
                       Forms.FrmPIN.Button2.PerformClick()
                   End Sub)
        Assert.Equal("1357", Setting("PIN"))
    End Sub

    ''' <summary>Exports through the dialogs, saving to the given file, with or without the password.</summary>
    Function Export(Main As FrmMain, withPassword As Boolean) As String
        Dim File = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        ' Presetting the file name means accepting the save dialog writes to this temporary file.
        Main.SaveFileDialog1.FileName = File
        WithDialog(Sub() Main.Button3.PerformClick(),
                   Sub()
                       Forms.FrmExportOptions.CheckBox1.Checked = withPassword
                       ' The inner answer presses the AcceptButton of whichever dialog Button1
                       ' opens, keeping the preset name.
                       WithDialog(Sub() Forms.FrmExportOptions.Button1.PerformClick(), Sub() Topmost().AcceptButton.PerformClick())
                   End Sub)
        Return IO.File.ReadAllText(File)
    End Function

    <Fact>
    Sub ExportWritesEverySettingAndThePasswordOnlyWhenAsked()
        Dim Main = Start("PIN", "2468", "Password", "x9Fq")
        Dim Lines = Export(Main, False).Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Without the option only PIN and TermsAccepted are written. The lines are sorted first,
        ' so the settings' order does not matter.
        Assert.Equal({"PIN=2468", "TermsAccepted=True"}, Lines.OrderBy(Function(l) l))
        Assert.Contains("Password=x9Fq", Export(Main, True))
    End Sub

    ''' <summary>Runs the version check from About against a v.txt on this machine.</summary>
    Function CheckVersion(versionFile As String) As FrmMain
        ' A file URI of a temporary file, which the version check reads like a web address;
        ' LocalPath turns it back into a path for writing.
        Dim Address = New Uri(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")).AbsoluteUri
        If versionFile IsNot Nothing Then IO.File.WriteAllText(New Uri(Address).LocalPath, versionFile)
        Dim Main = Start("UpdateAddress", Address)
        WithDialog(Sub() Main.Button5.PerformClick(),
                   Sub()
                       Forms.FrmAbout.Button1.PerformClick()
                       Forms.FrmAbout.Close()
                   End Sub)
        Return Main
    End Function

    <Fact>
    Sub VersionCheckFromAboutReportsANewerVersion()
        ' Fields are separated by "*" and the first is the version. 1.0.1 is newer than 1.0.0, so
        ' About says so, the link and the notification show, and the interval is saved as 1.
        Dim Main = CheckVersion("1.0.1*Raptor*http://127.0.0.1/USBRaptor.zip*info*http://127.0.0.1/")
        Assert.Equal("New version found", Forms.FrmAbout.LblVersionResponse.Text)
        Assert.Equal(msgUpdateClickAndDownload, Main.LnkLblVersion.Text)
        Assert.True(Forms.FrmUpdateNotification.Visible)
        Assert.Equal(msgRaptorUpdate & " 1.0.1", Forms.FrmUpdateNotification.Label1.Text)
        Assert.Equal(msgDownload, Forms.FrmUpdateNotification.LinkLabel1.Text)
        Assert.Equal("1", Setting("UpdateCheckInterval"))
    End Sub

    ' The same version is no update, nor is a lower one with a two-digit part or one that is no number;
    ' a reply without fields or no reply at all compares nothing.
    <Theory>
    <InlineData("1.0.0*Raptor*http://127.0.0.1/", "No new version", "-7")>
    <InlineData("0.9.10*Raptor*http://127.0.0.1/", "No new version", "-7")>
    <InlineData("beta*Raptor*http://127.0.0.1/", "No new version", "-7")>
    <InlineData("no fields", "", "")>
    <InlineData(Nothing, "", "")>
    Sub VersionCheckWithoutANewerVersion(versionFile As String, response As String, interval As String)
        Dim Main = CheckVersion(versionFile)
        Assert.Equal(response, Forms.FrmAbout.LblVersionResponse.Text)
        Assert.Equal("", Main.LnkLblVersion.Text)
        Assert.Equal(interval, Setting("UpdateCheckInterval"))
        Assert.False(Forms.FrmUpdateNotification.Visible)
    End Sub

    ' Each check lets go of its connection, so the third check in a run reaches the server too.
    <Fact>
    Sub RepeatedVersionChecksEachGetAnAnswer()
        Dim Responses As New List(Of String)
        Using Server As New Net.HttpListener()
            Server.Prefixes.Add("http://127.0.0.1:8765/")
            Server.Start()
            Task.Run(Sub()
                         Do
                             ' Answers every request with version 1.0.0 until the listener is
                             ' disposed at the end of the Using block.
                             Dim Response = Server.GetContext().Response
                             Dim Body = Text.Encoding.ASCII.GetBytes("1.0.0*Raptor*http://127.0.0.1/")
                             Response.ContentLength64 = Body.Length
                             Response.OutputStream.Write(Body, 0, Body.Length)
                             Response.Close()
                         Loop
                     End Sub)
            Dim Main = Start("UpdateAddress", "http://127.0.0.1:8765/v.txt")
            WithDialog(Sub() Main.Button5.PerformClick(),
                       Sub()
                           For Check = 1 To 3
                               ' Clearing the label before each check means each recorded text
                               ' comes from that check alone.
                               Forms.FrmAbout.LblVersionResponse.Text = ""
                               Forms.FrmAbout.Button1.PerformClick()
                               Responses.Add(Forms.FrmAbout.LblVersionResponse.Text)
                           Next
                           Forms.FrmAbout.Close()
                       End Sub)
        End Using
        Assert.Equal({"No new version", "No new version", "No new version"}, Responses)
    End Sub

    ' A newer version found while the update form is blocked still updates About and the interval.
    <Fact>
    Sub CompareVersionsWithTheUpdateFormBlockedShowsNoForm()
        Start("UpdateAddress", "file:///nothing-here")
        ' Calls CompareVersions directly with chosen versions and resets the flag afterwards, so
        ' later tests show the update form again.
        BlockUpdateForm = True
        LocalVersion = "1.0.9"
        RemoteVersion = "1.1.0"
        CompareVersions()
        BlockUpdateForm = False
        Assert.Equal("New version found", Forms.FrmAbout.LblVersionResponse.Text)
        Assert.Equal("1", Setting("UpdateCheckInterval"))
        Assert.False(Forms.FrmUpdateNotification.Visible)
    End Sub

    <Fact>
    Sub DonateHandsTheChosenPageToTheSystem()
        Dim Main = Start()
        WithDialog(Sub() Main.Button4.PerformClick(),
                   Sub()
                       ' Mono opens no browser here: Process.Start throws for the page's address.
                       Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Forms.FrmDonate.Button1.PerformClick())
                       Forms.FrmDonate.RadioButton2.Checked = True
                       Assert.Throws(Of ComponentModel.Win32Exception)(Sub() Forms.FrmDonate.Button1.PerformClick())
                       Forms.FrmDonate.Close()
                   End Sub)
    End Sub

    ' Four dot-separated parts make an address, and the first three give the detection target.
    <Theory>
    <InlineData("192.168.40.7", True, "192.168.40.255")>
    <InlineData("10.0.0.1.5", False, Nothing)>
    <InlineData("fe80::1", False, Nothing)>
    Sub IsValidIPAddressNeedsFourParts(address As String, valid As Boolean, target As String)
        Dim Detect As New FrmDetect()
        ' The address is split at dots; only four parts pass, so the five-part address and the
        ' IPv6 one fail.
        Assert.Equal(valid, Detect.IsValidIPAddress(address))
        If valid Then
            Dim Parts = {"Part1", "Part2", "Part3"}.Select(Function(p) GetType(FrmDetect).GetField(p, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Detect))
            Assert.Equal(target, String.Join(".", Parts) & ".255")
        End If
        Detect.Dispose()
    End Sub
End Class
