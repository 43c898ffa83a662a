Imports System.Net.Sockets
Imports System.Reflection
Imports System.Text
Imports Raptor_sNest

''' <summary>
''' Starts the program's forms as its own start does, in a working folder of their own, and drives
''' them: UDP reports to the loopback port, the message loop pumped while timers run, and modal
''' dialogs answered from a timer. Mono keeps GetSetting's registry under HOME, which .ci/test
''' points at a fresh folder.
''' </summary>
Module Program
    Public ReadOnly Forms As Global.Raptor_sNest.My.MyProject.MyForms = Global.Raptor_sNest.My.MyProject.Forms
    Public ReadOnly WorkFolder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "raptorsnest-" & Guid.NewGuid().ToString("N"))).FullName
    Dim Started As Form1

    ''' <summary>Ends the running instance as a process exit would, clears the settings, then sets the given ones.</summary>
    Sub Reset(ParamArray settings() As String)
        If Started IsNot Nothing Then
            Dim subscriber = CType(GetType(Form1).GetField("subscriber", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Started), UdpClient)
            For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                Open.Close()
            Next
            subscriber.Close()
            Started = Nothing
        End If
        Try
            DeleteSetting("RaptorsNest")
        Catch
        End Try
        For i = 0 To settings.Length - 1 Step 2
            SaveSetting("RaptorsNest", "Settings", settings(i), settings(i + 1))
        Next
        IO.Directory.SetCurrentDirectory(WorkFolder)
        IO.File.Delete("diagnostics.add")
    End Sub

    ''' <summary>Starts the program with the given settings and returns its main window.</summary>
    Function Start(ParamArray settings() As String) As Form1
        Return Launch(False, settings)
    End Function

    ''' <summary>Starts the program, with diagnostics.add in its working folder when asked.</summary>
    Function Launch(diagnostics As Boolean, ParamArray settings() As String) As Form1
        Reset(settings)
        If diagnostics Then IO.File.WriteAllText("diagnostics.add", "")
        Started = Forms.Form1
        Started.Show()
        Pump(300)
        Return Started
    End Function

    Sub Pump(milliseconds As Integer)
        Dim Until = DateTime.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < Until
    End Sub

    ''' <summary>Sends a report to the program's port and lets the UDP timer pick it up.</summary>
    Sub Report(text As String)
        Using Sender As New UdpClient()
            Dim Data = Encoding.GetEncoding(28597).GetBytes(text)
            Sender.Send(Data, Data.Length, "127.0.0.1", 24410)
        End Using
        Pump(400)
    End Sub

    ''' <summary>Runs answer once the modal dialog that open shows is up, and returns when it closes.</summary>
    Sub WithDialog(open As Action, answer As Action)
        Dim Later As New Timer With {.Interval = 200}
        AddHandler Later.Tick, Sub()
                                   Later.Stop()
                                   answer()
                               End Sub
        Later.Start()
        open()
        Later.Dispose()
    End Sub

    ''' <summary>
    ''' Whether X shows a window with this title: under Mono a form's Visible can be False while its
    ''' window is on screen.
    ''' </summary>
    Function OnScreen(title As String) As Boolean
        Pump(300)
        Using Search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ""^" & title & "$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim Found = Search.StandardOutput.ReadToEnd()
            Search.WaitForExit()
            Return Found.Trim() <> ""
        End Using
    End Function

    ''' <summary>Clicks the middle of the control with X's mouse, as a user would, so that what lies over it takes the click.</summary>
    Sub MouseClick(target As Control)
        Pump(300)
        Dim Middle = target.PointToScreen(New Drawing.Point(target.Width \ 2, target.Height \ 2))
        Process.Start("xdotool", "mousemove " & Middle.X & " " & Middle.Y & " click 1").WaitForExit()
        Pump(300)
    End Sub

    Function Setting(name As String) As String
        Return GetSetting("RaptorsNest", "Settings", name, "")
    End Function
End Module
