''' <summary>
''' An empty class that declares no members or event handlers.
''' </summary>
Public Class FrmSceltaCalcolo

End Class
