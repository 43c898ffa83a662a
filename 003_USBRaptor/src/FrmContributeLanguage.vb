''' <summary>
''' Window that the terms form opens when More... is picked in its language list.
''' </summary>
Public Class FrmContributeLanguage
End Class
