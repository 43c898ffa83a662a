Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class Form1
    Dim DefaultExitAction = 0
    Dim cfgFile As String = "options.cfg"
    Dim LocalServerPort As String = "24410"
    Dim RemoteComputerPreviousState As String
    Dim publisher As UdpClient = New UdpClient(0)
    Dim subscriber As UdpClient = New UdpClient(0)
    Dim IndicatorToggle As Integer = 0

    ''' <summary>
    ''' DefaultExitAction is read from the registry as text. 0 or any unknown value asks through
    ''' FrmExit, 1 quits the application, and 2 hides the window to the tray and closes diagnostics.
    ''' </summary>
    Private Sub ThirteenButton2_Click(sender As Object, e As EventArgs) Handles ThirteenButton2.Click
        If DefaultExitAction = 0 Then
            FrmExit.ShowDialog()
        ElseIf DefaultExitAction = 1 Then
            Me.Close()
            Application.Exit()
        ElseIf DefaultExitAction = 2 Then
            FrmDiagnostics.Close()
            Me.ShowInTaskbar = False
            Me.Visible = False
        Else
            FrmExit.ShowDialog()
        End If
    End Sub

    Private Sub ThirteenButton1_Click(sender As Object, e As EventArgs) Handles ThirteenButton1.Click
        If DefaultExitAction = 0 Then
            FrmExit.ShowDialog()
        ElseIf DefaultExitAction = 1 Then

            Me.Close()
            Application.Exit()
        ElseIf DefaultExitAction = 2 Then
            FrmDiagnostics.Close()
            Me.ShowInTaskbar = False
            Me.Visible = False

        Else
            FrmExit.ShowDialog()
        End If

    End Sub

    Private Sub ThirteenButton3_Click(sender As Object, e As EventArgs) Handles ThirteenButton3.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub
    Sub ReadConfiguration()


    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        NotyIcon.Icon = Me.Icon
        NotyIcon.Visible = True

        DefaultExitAction = GetSetting("RaptorsNest", "Settings", "DefaultExitAction", 0)
        StartInSystemTray = GetSetting("RaptorsNest", "Settings", "StartInSystemTray", False)
        If StartInSystemTray = True Then

            Me.ShowInTaskbar = False
            Me.Visible = False
            Me.WindowState = FormWindowState.Minimized

        End If
        ShowInformational = GetSetting("RaptorsNest", "Settings", "ShowInformational", False)
        ShowLastCode = GetSetting("RaptorsNest", "Settings", "ShowLastCode", False)
        ' Panel1.Visible must be set before RelocatePics, which picks the picture position from
        ' it.
        Panel1.Visible = ShowInformational
        lblMesgText.Visible = ShowLastCode

        HidePics()
        RelocatePics()
        PictureBox1.Visible = True

        Dim TempWindowTop As String = GetSetting("RaptorsNest", "Settings", "MainWindowTop", 100)
        Dim TempWindowLeft As String = GetSetting("RaptorsNest", "Settings", "MainWindowLeft", 200)

        ' The stored value is a string compared with a number, so it must hold a numeric value or
        ' the comparison throws. A negative value leaves the designer position in place.
        If TempWindowTop > -1 Then
            Me.Top = TempWindowTop
        End If
        If TempWindowLeft > -1 Then
            Me.Left = TempWindowLeft
        End If

        ' This binds the fixed listening port. Load fails here if another process already holds
        ' it.
        subscriber.Close()
        subscriber = New UdpClient(CInt(LocalServerPort))

        UdpTimer.Enabled = True
        subscriber.Client.ReceiveTimeout = 100
        ' In non-blocking mode, Receive returns at once on each tick. When no datagram is queued
        ' it throws a SocketException instead of waiting, and the empty Catch below absorbs it.
        subscriber.Client.Blocking = False
        ComputerName = UCase(GetSetting("RaptorsNest", "Settings", "ComputerToWatch", "REMOTE_PC"))
        Label9.Text = ComputerName

        FrmPanel.ThirteenForm1.Text = ComputerName
        NotyIcon.Text = "Raptor's Nest" & vbCrLf & ComputerName

        ' Label9 is AutoSize, so after the name is assigned the accent strip is stretched to the
        ' name's width.
        lblActiveIndicator0.Width = Label9.Width

        lblActiveText.Text = ""
        lblArmedText.Text = ""
        lblLockText.Text = ""
        FrmPanel.lblActiveText.Text = ""
        FrmPanel.lblArmedText.Text = ""
        FrmPanel.lblLockText.Text = ""

        If My.Computer.FileSystem.FileExists("diagnostics.add") Then
            FrmDiagnostics.Show()

        End If
        lblStatus.Text = "Inactive"
        Centerlbl()

        If System.IO.File.Exists(cfgFile) Then ReadConfiguration()

        WarnWhenLost = GetSetting("RaptorsNest", "Settings", "WarnWhenLost", True)
        WarnWhenUnlocked = GetSetting("RaptorsNest", "Settings", "WarnWhenUnlocked", True)
        MessageWhenLost = GetSetting("RaptorsNest", "Settings", "MessageWhenLost", True)
        MessageWhenUnlocked = GetSetting("RaptorsNest", "Settings", "MessageWhenUnlocked", True)

    End Sub

    ''' <summary>
    ''' Hiding in Load is undone when the form is first shown, so start-in-tray hides it again here.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        If StartInSystemTray Then Me.Visible = False
    End Sub

    Dim ReceivedText As String

    Private Sub TmrUDP_Tick(sender As Object, e As EventArgs) Handles UdpTimer.Tick
        Dim Line() As String

        ' The counter cycles through 0 to 10, so one blink lasts 11 ticks: 5 ticks blue (0 to 4)
        ' and 6 ticks grey (5 to 10).
        If IndicatorToggle < 10 Then
            IndicatorToggle += 1
        Else
            IndicatorToggle = 0
        End If
        If IndicatorToggle < 5 Then

            BlinkIndicator.BackColor = Color.FromArgb(30, 144, 255)
            FrmPanel.LblInd.BackColor = Color.FromArgb(30, 144, 255)
        Else
            BlinkIndicator.BackColor = Color.FromArgb(158, 158, 158)
            FrmPanel.LblInd.BackColor = Color.FromArgb(158, 158, 158)
        End If

        Dim Data As Byte()
        Dim RemoteIpEndPoint As New IPEndPoint(IPAddress.Any, 0)

        Try
            Data = subscriber.Receive(RemoteIpEndPoint)
            ' Matching against ComputerName depends on the sender encoding its text with this same
            ' code page.
            ReceivedText = Encoding.GetEncoding(28597).GetString(Data)
        Catch ex As Exception
        End Try

        Line = Split(ReceivedText, " . ")

        Try
            ' Messages with fewer than three " . "-separated parts make Line(1) or Line(2) out of
            ' range. The Catch then leaves the diagnostics text as it was.
            FrmDiagnostics.LblInText.Text = Line(0) & vbCrLf & Line(1) & vbCrLf & Line(2)
        Catch ex As Exception
        End Try

        Filtering(ReceivedText)

    End Sub

    ''' <summary>
    ''' Restarting the 1000 ms timer and setting TimeOut to 10 means the Lost branch in TmrLost_Tick
    ''' runs on the 11th tick without a message. That is about 11 seconds after the last one, since
    ''' the ticks with TimeOut 10 down to 1 only count down.
    ''' </summary>
    Sub ResetTimeoutTimer()
        TmrLost.Enabled = False
        TmrLost.Enabled = True
        TimeOut = 10

    End Sub

    Sub Filtering(TextToFilter As String)
        Dim ComandCode As String
        ' The receive in TmrUDP_Tick leaves ReceivedText unchanged when nothing arrives. Clearing
        ' it here stops the last datagram from being filtered again on every later tick, which
        ' would keep restarting the lost timer forever.
        ReceivedText = ""

        ' Only the incoming text is upper-cased here, and ComputerName was upper-cased at load.
        ' Any datagram containing the name anywhere is accepted, whatever address it came from.
        If UCase(TextToFilter).Contains(ComputerName) Then
            ' The code is always the first five characters, for example "L-001" from a message
            ' starting "L-001 . ".
            ComandCode = Strings.Left(TextToFilter, 5)

            lblMesgText.Text = ComandCode
            FrmPanel.lblMesgText.Text = ComandCode
            ' All pictures are hidden first so that only the one chosen by the matching Case stays
            ' visible. Codes with no branch (W-001 to W-003, R-001, R-009 and any unknown code)
            ' leave no picture and keep the previous lblStatus text.
            HidePics()
            ' Any message that names the watched computer restarts the lost timer, whatever its
            ' code.
            ResetTimeoutTimer()

            Select Case ComandCode
                Case "L-000"
                    lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblLockText.Text = "Locked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblLockText.Text = "Locked"
                    PictureBox5.Visible = True
                    lblStatus.Text = "Locked"

                Case "L-001"
                    lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblLockText.Text = "Locked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblLockText.Text = "Locked"
                    PictureBox5.Visible = True
                    lblStatus.Text = "Locked"

                Case "L-002"
                    lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblLockText.Text = "Locked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblLockText.Text = "Locked"
                    PictureBox5.Visible = True
                    lblStatus.Text = "Locked"

                Case "L-003"
                    lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblLockText.Text = "Locked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblLockText.Text = "Locked"
                    PictureBox5.Visible = True
                    lblStatus.Text = "Locked"

                Case "U-000"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Unlocked"

                Case "U-001"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Unlocked"

                Case "U-002"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Unlocked"

                Case "U-009"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Unlocked"

                Case "U-010"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Unlocked"

                Case "W-001"

                Case "W-002"

                Case "W-003"

                Case "R-001"

                Case "R-003"
                    lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblArmedIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    PictureBox5.Visible = True
                    lblLockText.Text = "Locked"
                    FrmPanel.lblLockText.Text = "Locked"
                    lblStatus.Text = "Locked"

                Case "R-004"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblArmedIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblArmedText.Text = "Armed"
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblArmedText.Text = "Armed"
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Unlocked"

                Case "R-005"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblArmedIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblArmedText.Text = "Disarmed"
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblArmedText.Text = "Disarmed"
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox3.Visible = True
                    lblStatus.Text = "Disarmed"

                Case "R-006"
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblArmedIndicator.BackColor = Color.FromArgb(131, 17, 237)
                    lblArmedText.Text = "Disabled"
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(131, 17, 237)
                    FrmPanel.lblArmedText.Text = "Disabled"
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox2.Visible = True
                    lblStatus.Text = "Disabled"

                Case "R-007"
                    lblArmedIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblArmedText.Text = "Disarmed"
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblArmedText.Text = "Disarmed"
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox3.Visible = True
                    lblStatus.Text = "Disarmed"

                Case "R-008"
                    lblArmedIndicator.BackColor = Color.FromArgb(131, 17, 237)
                    lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    lblArmedText.Text = "Disabled"
                    lblLockText.Text = "Unlocked"
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(131, 17, 237)
                    FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(245, 27, 118)
                    FrmPanel.lblArmedText.Text = "Disabled"
                    FrmPanel.lblLockText.Text = "Unlocked"
                    PictureBox2.Visible = True
                    lblStatus.Text = "Disabled"

                ' A VB Select never falls through, so R-009 does nothing. It does not share the
                ' R-010 branch.
                Case "R-009"
                Case "R-010"
                    lblArmedIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    lblArmedText.Text = "Armed"
                    FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(30, 144, 255)
                    FrmPanel.lblArmedText.Text = "Armed"
                    PictureBox4.Visible = True
                    lblStatus.Text = "Armed"

            End Select
            ' R-002 is handled outside the Select and stops TmrLost, so an inactive report never
            ' turns into a Lost warning. Every other code that reaches this point, including ones
            ' with no Case, marks the computer Active.
            If ComandCode = "R-002" Then
                lblActiveIndicator.BackColor = Color.FromArgb(30, 30, 30)
                lblArmedIndicator.BackColor = Color.FromArgb(30, 30, 30)
                lblLockIndicator.BackColor = Color.FromArgb(30, 30, 30)
                lblActiveText.Text = "Inactive"
                lblArmedText.Text = "No Value"
                lblLockText.Text = "No Value"
                FrmPanel.lblActiveIndicator.BackColor = Color.FromArgb(30, 30, 30)
                FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(30, 30, 30)
                FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 30, 30)
                FrmPanel.lblActiveText.Text = "Inactive"
                FrmPanel.lblArmedText.Text = "No Value"
                FrmPanel.lblLockText.Text = "No Value"
                PictureBox1.Visible = True
                lblStatus.Text = "Inactive"
                TmrLost.Enabled = False
                TimeOut = 10
            Else
                lblActiveIndicator.BackColor = Color.FromArgb(30, 144, 255)
                lblActiveText.Text = "Active"
                FrmPanel.lblActiveIndicator.BackColor = Color.FromArgb(30, 144, 255)
                FrmPanel.lblActiveText.Text = "Active"

            End If

            Centerlbl()
            RemoteComputerState = lblStatus.Text
            ' RemoteComputerPreviousState only changes here, never in TmrLost_Tick. A Locked,
            ' Lost, Unlocked sequence therefore still counts as Locked to Unlocked and warns.
            If Not RemoteComputerPreviousState = RemoteComputerState Then

                ' Only the Locked to Unlocked step warns. R-005 to R-008 also show "Unlocked" on
                ' the lock label, but they set lblStatus to Disarmed or Disabled, so they never
                ' raise this warning.
                If RemoteComputerState = "Unlocked" And RemoteComputerPreviousState = "Locked" Then
                    If WarnWhenUnlocked Then My.Computer.Audio.Play(My.Resources._274682_alert, AudioPlayMode.Background)
                    If MessageWhenUnlocked Then

                        WarnStatus = "UNLOCKED"
                        ' TimeOfDay is the local clock time when the unlock report was processed.
                        WarnText = "The computer " & ComputerName & " just unlocked." & vbCrLf & TimeOfDay

                        FrmWarnMessage.Show()
                    End If

                End If
                RemoteComputerPreviousState = RemoteComputerState

            End If

        End If

    End Sub

    Sub HidePics()
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
    End Sub

    Sub RelocatePics()
        If Panel1.Visible Then
            ' With the 240-wide form and 72-wide panel, the panel layout gives 240 - 72 - 32 = 136
            ' and the centred layout gives 120 - 32 = 88.
            PictureBox1.Left = Me.Width - Panel1.Width - (PictureBox1.Width / 2)
        Else
            PictureBox1.Left = Me.Width / 2 - PictureBox1.Width / 2
        End If
        ' The other four pictures are stacked exactly on PictureBox1, so Filtering can switch
        ' states by visibility alone.
        PictureBox2.Top = PictureBox1.Top
        PictureBox2.Left = PictureBox1.Left
        PictureBox3.Top = PictureBox1.Top
        PictureBox3.Left = PictureBox1.Left
        PictureBox4.Top = PictureBox1.Top
        PictureBox4.Left = PictureBox1.Left
        PictureBox5.Top = PictureBox1.Top
        PictureBox5.Left = PictureBox1.Left

    End Sub

    Private Sub ThirteenButton4_Click(sender As Object, e As EventArgs) Handles ThirteenButton4.Click
        FrmSettings.ShowDialog()

    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        SaveSetting("RaptorsNest", "Settings", "ComputerToWatch", ComputerName)
        SaveSetting("RaptorsNest", "Settings", "MainWindowTop", Me.Top)
        SaveSetting("RaptorsNest", "Settings", "MainWindowLeft", Me.Left)
        SaveSetting("RaptorsNest", "Settings", "ShowInformational", ShowInformational)
        SaveSetting("RaptorsNest", "Settings", "ShowLastCode", ShowLastCode)

        SaveSetting("RaptorsNest", "Settings", "WarnWhenLost", WarnWhenLost)
        SaveSetting("RaptorsNest", "Settings", "WarnWhenUnlocked", WarnWhenUnlocked)
        SaveSetting("RaptorsNest", "Settings", "MessageWhenLost", MessageWhenLost)
        SaveSetting("RaptorsNest", "Settings", "MessageWhenUnlocked", MessageWhenUnlocked)

        ' The tray icon is hidden on close so it does not stay in the notification area after the
        ' process ends.
        NotyIcon.Visible = False
        publisher.Close()
    End Sub

    ''' <summary>
    ''' Call this after every change to lblStatus.Text, because AutoSize changes the label width
    ''' with the text. A 40-wide label over the 64-wide picture gets Left = PictureBox1.Left + 12.
    ''' </summary>
    Sub Centerlbl()

        If PictureBox1.Width > lblStatus.Width Then
            lblStatus.Left = PictureBox1.Left + ((PictureBox1.Width - lblStatus.Width) / 2)
        Else
            lblStatus.Left = PictureBox1.Left - ((lblStatus.Width - PictureBox1.Width) / 2)
        End If
    End Sub

    Private Sub TmrLost_Tick(sender As Object, e As EventArgs) Handles TmrLost.Tick
        ' This branch turns the timer off, so each silence gives one Lost warning. Only the next
        ' matching message re-enables it.
        If TimeOut <= 0 Then

            TimeOut = 10
            TmrLost.Enabled = False
            HidePics()
            lblActiveIndicator.BackColor = Color.FromArgb(30, 30, 30)
            lblArmedIndicator.BackColor = Color.FromArgb(30, 30, 30)
            lblLockIndicator.BackColor = Color.FromArgb(30, 30, 30)
            lblActiveText.Text = "Lost"
            lblArmedText.Text = "No Value"
            lblLockText.Text = "No Value"
            FrmPanel.lblActiveIndicator.BackColor = Color.FromArgb(30, 30, 30)
            FrmPanel.lblArmedIndicator.BackColor = Color.FromArgb(30, 30, 30)
            FrmPanel.lblLockIndicator.BackColor = Color.FromArgb(30, 30, 30)
            FrmPanel.lblActiveText.Text = "Lost"
            FrmPanel.lblArmedText.Text = "No Value"
            FrmPanel.lblLockText.Text = "No Value"
            PictureBox1.Visible = True
            lblStatus.Text = "Lost"
            Centerlbl()
            If WarnWhenLost Then
                Try
                    My.Computer.Audio.Play(My.Resources._219246_alert, AudioPlayMode.Background)
                Catch ex As Exception
                End Try
            End If

            If MessageWhenLost Then
                WarnStatus = "LOST"
                WarnText = "The signal from computer " & ComputerName & " just lost." & vbCrLf & TimeOfDay
                FrmWarnMessage.Show()
            End If

        Else
            TimeOut -= 1
        End If

        If TimeOut > 0 Then
            ' While counting down, TimeOut 10 maps to 1, 9 to 0 and 1 to 8, so the bar stays
            ' between 0 and 8. ProgressBar1.Maximum must be at least 8 or setting Value throws.
            FrmDiagnostics.ProgressBar1.Value = Math.Abs(TimeOut - 9)
        Else
            FrmDiagnostics.ProgressBar1.Value = 0

        End If

    End Sub

    Private Sub ThirteenButton5_Click(sender As Object, e As EventArgs) Handles ThirteenButton5.Click
        FrmAbout.ShowDialog()

    End Sub

    Private Sub ShowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Me.Show()

    End Sub

    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SettingsToolStripMenuItem.Click
        FrmSettings.ShowDialog()

    End Sub

    Private Sub NotyIcon_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotyIcon.MouseDoubleClick
        Me.WindowState = FormWindowState.Normal
        Me.ShowInTaskbar = True
        Me.Show()
    End Sub

    Private Sub ThirteenButton6_Click(sender As Object, e As EventArgs) Handles ThirteenButton6.Click
        FrmDiagnostics.Close()
        Me.ShowInTaskbar = False
        Me.Visible = False
    End Sub

    Private Sub ShowPanelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShowPanelToolStripMenuItem.Click
        FrmPanel.Show()
    End Sub

    Private Sub ThirteenButton7_Click(sender As Object, e As EventArgs) Handles ThirteenButton7.Click
        FrmPanel.Show()
    End Sub
End Class
