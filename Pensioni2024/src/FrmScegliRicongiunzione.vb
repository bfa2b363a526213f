''' <summary>
''' Public class that declares no members, fields or methods in this body.
''' </summary>
Public Class FrmScegliRicongiunzione

End Class
