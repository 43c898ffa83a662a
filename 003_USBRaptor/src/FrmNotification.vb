''' <summary>
''' A form type whose code here declares no members and handles no events.
''' </summary>
Public Class FrmNotification
End Class
