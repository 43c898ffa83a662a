''' <summary>
''' Holds state shared across forms, such as the ComputerName that FrmPanel shows. Initializers give
''' a TimeOut of 10, with both messages enabled.
''' </summary>
Module ModPublic

    Public ComputerName As String
    Public ShowInformational As Boolean
    Public ShowLastCode As Boolean
    Public WarnWhenLost As Boolean
    Public WarnWhenUnlocked As Boolean
    Public RemoteComputerState As String = ""
    Public MessageWhenLost As Boolean = True
    Public MessageWhenUnlocked As Boolean = True
    Public TimeOut As Integer = 10
    Public WarnStatus As String
    Public WarnText As String
    Public StartInSystemTray As Boolean

End Module
