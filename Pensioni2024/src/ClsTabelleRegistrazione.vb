''' <summary>
''' Base of ClsRegistrazione: the tables of the registration request. TabRegione is the
''' module-level region table of VbAvvioPensione, with the columns CreaTabellaRegione gives it
''' and the rows of the Regioni table of Irpef.mdb (the list FrmScegliRegione shows).
''' </summary>
Public Class ClsTabelleRegistrazione
    Friend ReadOnly Property TabRegione As DataTable
        Get
            If VbAvvioPensione.TabRegione.Columns.Count = 0 Then VbAvvioPensione.CreaTabellaRegione()
            If VbAvvioPensione.TabRegione.Rows.Count = 0 Then CaricaRegioni()
            Return VbAvvioPensione.TabRegione
        End Get
    End Property

    ''' <summary>
    ''' Reads the regions from Irpef.mdb. Before the archives are located (the start form's
    ''' "Registra"), the Irpef.mdb of the program folder or of its Archivi folder is read, where
    ''' the archive search looks first.
    ''' </summary>
    Private Sub CaricaRegioni()
        Dim Stringa As String = StringaConIrpef
        If Stringa = "" Then
            For Each Archivio As String In {Application.StartupPath & "\Irpef.mdb", Application.StartupPath & "\Archivi\Irpef.mdb"}
                If My.Computer.FileSystem.FileExists(Archivio) Then
                    ImpostaStringaPerConnessione("Mdb", Archivio, Stringa, "<PASSWORD_IRPEF>")
                    Exit For
                End If
            Next
        End If
        If Stringa = "" Then Exit Sub
        Try
            Dim Da As New OleDb.OleDbDataAdapter("SELECT CodiceRegione, SiglaRegione, NomeRegione FROM Regioni ORDER BY NomeRegione", New OleDb.OleDbConnection(Stringa))
            Da.Fill(VbAvvioPensione.TabRegione)
        Catch ex As Exception
            MostraErrore(ex, "Legge tabella regioni", "")
        End Try
    End Sub
End Class
