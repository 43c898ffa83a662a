' Fetches a version descriptor from a fixed web address, splits it into version, code name,
' download link, extra info and info link, and compares the remote version with the running
' product version. CheckForNewVersion fills the shared public fields and calls CompareVersions
' only when a remote version was read, so CompareVersions relies on LocalVersion and RemoteVersion
' being set first. The result goes to the main and About forms and to a stored update-check
' interval.
Option Explicit On
Imports System
Imports System.IO
Imports System.Net
Imports System.IO.Ports
Imports System.Security.Cryptography

Module ModCheckVersion
    Public LocalVersion As String = ""
    Public RemoteVersion As String = ""
    Public CodeName As String = ""
    Public DownloadLink As String = ""
    Public AdditionalInfo As String = ""
    Public InfoLink As String = ""
    Public RemoteAddress As String = "https://updates.example/USBR/v.txt"
    '==========================================================================================================
    Public Sub CheckForNewVersion()
        Verbose("Check for new version started")
        LocalVersion = Application.ProductVersion
        Verbose("Local version " & LocalVersion)
        Dim WebResponse As String = Nothing
        Verbose("Checking for web contents")
        ' A network or read failure is only logged, so WebResponse stays Nothing and the sentinel
        ' branch below runs.
        Try
            Using client As New WebClient, reader As New StreamReader(client.OpenRead(RemoteAddress))
                WebResponse = reader.ReadToEnd
            End Using
        Catch ex As Exception
            Verbose("Exception: " & ex.Message)
        End Try
        ' VB treats Nothing as an empty string in this comparison, so an empty reply also takes
        ' the sentinel branch.
        If WebResponse <> Nothing Then
            Verbose("Got incoming message: " & WebResponse)
            If (WebResponse.IndexOf("*") > -1) Then
                Dim substrings() As String = WebResponse.Split("*"c)
                Try
                    Dim count = substrings.Count
                    If count > 0 Then
                        RemoteVersion = substrings(0)
                    End If
                    If count > 1 Then
                        CodeName = substrings(1)
                    End If
                    If count > 2 Then
                        DownloadLink = substrings(2)
                    End If
                    If count > 3 Then
                        AdditionalInfo = substrings(3)
                    End If
                    If count > 4 Then
                        InfoLink = substrings(4)
                    End If

                Catch ex As Exception

                End Try

            Else
                ' A lone "*" marks every field as unknown, and the check at the end uses it to
                ' skip the comparison.
                RemoteVersion = "*"
                CodeName = "*"
                DownloadLink = "*"
                AdditionalInfo = "*"
                InfoLink = "*"
            End If
        Else
            RemoteVersion = "*"
            CodeName = "*"
            DownloadLink = "*"
            AdditionalInfo = "*"
            InfoLink = "*"
        End If
        If RemoteVersion <> "*" Then
            Verbose("Going to compare versions ")
            CompareVersions()
        Else
        End If
    End Sub
    Public Sub CompareVersions()
        Verbose("Converting version to plain numbers ")
        Dim SLv As Version = Nothing, SRv As Version = Nothing
        ' A string that fails to parse leaves its variable Nothing.
        Version.TryParse(LocalVersion, SLv)
        Version.TryParse(RemoteVersion, SRv)
        ' Only a strictly higher remote version counts as an update. Equal, lower or unreadable
        ' versions reset the link label.
        If SRv > SLv Then
            Verbose("Update available! ")
            If (ShowArmNotifications And BlockUpdateForm = False) Then
                FrmNotification.Label2.Text = msgRaptorUpdate
                FrmNotification.Label1.Text = msgDownload
                FrmUpdateNotification.Show()
            End If
            ' Stores 1 when an update is found and -7 otherwise, under the Raptor/Setting key.
            SaveSetting("Raptor", "Setting", "UpdateCheckInterval", 1)

            FrmMain.UpdateTextLL(FrmMain.LnkLblVersion, msgUpdateClickAndDownload)
            FrmAbout.LblVersionResponse.Text = "New version found"
        Else
            Verbose("Update not found ")
            FrmMain.UpdateTextLL(FrmMain.LnkLblVersion, "")
            SaveSetting("Raptor", "Setting", "UpdateCheckInterval", -7)
            FrmAbout.LblVersionResponse.Text = "No new version"
        End If
    End Sub

End Module
