''' <summary>
''' Declares a public class that has no fields, properties or methods.
''' </summary>
Public Class ClsTassaComune

End Class
