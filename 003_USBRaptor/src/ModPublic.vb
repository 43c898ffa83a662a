Imports System.Net.NetworkInformation
Imports System.Net.Sockets

''' <summary>
''' Values shared by the forms, the texts of the chosen language and the helpers they call.
''' </summary>
Module ModPublic
    Public TermsAccepted As Boolean
    ''' <summary>
    ''' Set by About before it shows the terms, so that FrmDisclaimer leaves the main form alone.
    ''' </summary>
    Public DisclaimerCalledFromAbout As Boolean
    Public PIN As Integer
    Public ExportPasswordToo As Boolean
    Public LocalIPAddress As String = ""
    Public ScanTarget As String = ""
    Public ShowArmNotifications As Boolean = True
    Public BlockUpdateForm As Boolean = False

    Public msgPleaseDonate As String = ""
    Public mgsDonationExplain1 As String = ""
    Public mgsDonationExplain2 As String = ""
    Public msgRaptorUpdate As String = ""
    Public msgDownload As String = ""
    Public msgUpdateClickAndDownload As String = ""

    ''' <summary>
    ''' The first IPv4 address of this machine's network interfaces that is not loopback, else
    ''' 127.0.0.1.
    ''' </summary>
    Public Function GetIPv4Address() As String
        For Each Adapter As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            For Each Address As UnicastIPAddressInformation In Adapter.GetIPProperties().UnicastAddresses
                If Address.Address.AddressFamily = AddressFamily.InterNetwork AndAlso Not Net.IPAddress.IsLoopback(Address.Address) Then
                    Return Address.Address.ToString()
                End If
            Next
        Next
        Return "127.0.0.1"
    End Function

    ''' <summary>
    ''' Reads the texts from activelang.dat in the program folder, one name=value line each, or from
    ''' the English resource when there is no such file.
    ''' </summary>
    Public Sub LoadTexts()
        Dim Texts As String = My.Resources.EN
        If IO.File.Exists(Application.StartupPath & "\activelang.dat") Then
            Texts = IO.File.ReadAllText(Application.StartupPath & "\activelang.dat", Text.Encoding.UTF8)
        End If
        For Each Line As String In Split(Replace(Texts, vbCr, ""), vbLf)
            Dim Separator As Integer = InStr(Line, "=")
            If Separator = 0 Then Continue For
            Dim Value As String = Mid(Line, Separator + 1)
            Select Case Left(Line, Separator - 1)
                Case "msgPleaseDonate" : msgPleaseDonate = Value
                Case "mgsDonationExplain1" : mgsDonationExplain1 = Value
                Case "mgsDonationExplain2" : mgsDonationExplain2 = Value
                Case "msgRaptorUpdate" : msgRaptorUpdate = Value
                Case "msgDownload" : msgDownload = Value
                Case "msgUpdateClickAndDownload" : msgUpdateClickAndDownload = Value
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Writes a timestamped line of the program's progress to standard output.
    ''' </summary>
    Public Sub Verbose(text As String)
        Console.WriteLine(Format(Now, "yyyy-MM-dd HH:mm:ss") & " " & text)
    End Sub
End Module
