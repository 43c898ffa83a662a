Imports System.Net.Sockets
Imports System.Reflection
Imports USB_Raptor

''' <summary>
''' Starts the program's main window as its own start does and drives its forms: the message loop
''' pumped while timers run, and modal dialogs answered from a timer. Mono keeps GetSetting's
''' registry under HOME, and .ci/test gives each run a HOME and a program folder of its own.
''' </summary>
Module Program
    Public ReadOnly Forms As Global.USB_Raptor.My.MyProject.MyForms = Global.USB_Raptor.My.MyProject.Forms
    Public ReadOnly LanguageFile As String = IO.Path.Combine(Application.StartupPath, "activelang.dat")
    Dim Started As FrmMain

    ''' <summary>Ends the running instance as a process exit would, then sets only the given settings.</summary>
    Sub Reset(ParamArray settings() As String)
        If Started IsNot Nothing Then
            Dim subscriber = CType(GetType(FrmMain).GetField("subscriber", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Started), UdpClient)
            For Each Open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                Open.Close()
                Open.Dispose()
            Next
            subscriber.Close()
            Started = Nothing
        End If
        For Each FormProperty In GetType(Global.USB_Raptor.My.MyProject.MyForms).GetProperties()
            FormProperty.SetValue(Forms, Nothing)
        Next
        Try
            DeleteSetting("Raptor")
        Catch
        End Try
        IO.File.Delete(LanguageFile)
        For i = 0 To settings.Length - 1 Step 2
            SaveSetting("Raptor", "Setting", settings(i), settings(i + 1))
        Next
    End Sub

    ''' <summary>Starts the main window; the terms count as accepted unless the settings say otherwise.</summary>
    Function Start(ParamArray settings() As String) As FrmMain
        Reset({"TermsAccepted", "True"}.Concat(settings).ToArray())
        Return Show()
    End Function

    Function Show() As FrmMain
        Started = Forms.FrmMain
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

    ''' <summary>The form that opened last, such as a message box or a file dialog.</summary>
    Function Topmost() As Form
        Return Application.OpenForms.Cast(Of Form)().Last()
    End Function

    Function Setting(name As String) As String
        Return GetSetting("Raptor", "Setting", name, "")
    End Function
End Module
