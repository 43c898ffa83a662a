Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Class FrmMain
    ''' <summary>
    ''' Detection probes and answers travel on this port; the watcher in Raptor's Nest binds 24410.
    ''' </summary>
    Const PresencePort As Integer = 24420
    Dim subscriber As UdpClient

    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NtIcn.Icon = Me.Icon
        TermsAccepted = GetSetting("Raptor", "Setting", "TermsAccepted", False)
        PIN = GetSetting("Raptor", "Setting", "PIN", 0)
        RemoteAddress = GetSetting("Raptor", "Setting", "UpdateAddress", RemoteAddress)
        LoadTexts()

        ' Non-blocking, so each tick's Receive returns at once and throws when nothing is queued.
        subscriber = New UdpClient(PresencePort)
        subscriber.Client.Blocking = False
        TmrUDP.Enabled = True

        If Not TermsAccepted Then
            DisclaimerCalledFromAbout = False
            FrmDisclaimer.ShowDialog()
            FrmDisclaimer.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Answers a probe "??Raptor ...&lt;ip&gt;" with this computer's name and address, and lists
    ''' each answer "!!Raptor &lt;name&gt;/&lt;ip&gt;" in the detection tool.
    ''' </summary>
    Private Sub TmrUDP_Tick(sender As Object, e As EventArgs) Handles TmrUDP.Tick
        Dim RemoteIpEndPoint As New IPEndPoint(IPAddress.Any, 0)
        Dim ReceivedText As String
        Try
            ReceivedText = Encoding.GetEncoding(28597).GetString(subscriber.Receive(RemoteIpEndPoint))
        Catch ex As Exception
            Exit Sub
        End Try
        If ReceivedText.StartsWith("??Raptor ") Then
            UDPReportPresence(Mid(ReceivedText, InStrRev(ReceivedText, "/") + 1), "!!Raptor " & Environment.MachineName & "/" & GetIPv4Address())
        ElseIf ReceivedText.StartsWith("!!Raptor ") Then
            FrmDetect.CheckedListBox1.Items.Add(Mid(ReceivedText, 10))
            FrmDetect.Label3.Text = FrmDetect.CheckedListBox1.Items.Count & " found"
        End If
    End Sub

    ''' <summary>
    ''' Sends the message to the target's presence port, in code page 28597. The target may be a
    ''' broadcast address.
    ''' </summary>
    Sub UDPReportPresence(target As String, message As String)
        Try
            Using publisher As New UdpClient()
                publisher.EnableBroadcast = True
                Dim Data As Byte() = Encoding.GetEncoding(28597).GetBytes(message)
                publisher.Send(Data, Data.Length, target, PresencePort)
            End Using
        Catch ex As Exception
            Verbose("Exception: " & ex.Message)
        End Try
    End Sub

    Sub UpdateTextLL(Link As LinkLabel, Text As String)
        Link.Text = Text
    End Sub

    ''' <summary>
    ''' Writes every Raptor/Setting value as name=value to the file the user picks. The Password
    ''' value is written only when ExportPasswordToo is set.
    ''' </summary>
    Sub ExportSettings()
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim Lines As New StringBuilder
        Dim Settings(,) As String = GetAllSettings("Raptor", "Setting")
        For i = 0 To If(Settings Is Nothing, -1, Settings.GetUpperBound(0))
            If Settings(i, 0) <> "Password" OrElse ExportPasswordToo Then Lines.AppendLine(Settings(i, 0) & "=" & Settings(i, 1))
        Next
        IO.File.WriteAllText(SaveFileDialog1.FileName, Lines.ToString())
    End Sub

    Private Sub LnkLblVersion_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LnkLblVersion.LinkClicked
        Process.Start(DownloadLink)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FrmPIN.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FrmDetect.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FrmExportOptions.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        FrmDonate.ShowDialog()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        FrmAbout.ShowDialog()
    End Sub
End Class
