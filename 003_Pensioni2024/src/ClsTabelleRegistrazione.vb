''' <summary>
''' Base of ClsRegistrazione: the tables of the registration request. TabRegione is the
''' module-level region table of VbAvvioPensione, with the columns CreaTabellaRegione gives it.
''' </summary>
Public Class ClsTabelleRegistrazione
    Friend ReadOnly Property TabRegione As DataTable
        Get
            If VbAvvioPensione.TabRegione.Columns.Count = 0 Then VbAvvioPensione.CreaTabellaRegione()
            Return VbAvvioPensione.TabRegione
        End Get
    End Property
End Class
