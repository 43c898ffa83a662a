''' <summary>
''' Shows the last datagram (code, name and the third part on three lines) and, in ProgressBar1,
''' the lost-signal countdown. Form1 writes both.
''' </summary>
Public Class FrmDiagnostics
End Class
