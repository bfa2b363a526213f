''' <summary>
''' Declares an empty form class with no members or handlers.
''' </summary>
Public Class FrmInformaPensione

End Class
