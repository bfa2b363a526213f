' Locates an Access database file, builds OLE DB connection strings and inspects table schemas
' through those connections. AggiornaSettaggio resolves a database path from a folder and an
' expected file name. The folder defaults to an Archivi subfolder of the startup folder. When the
' file is not there, it falls back to TrovaArchivi, which asks the user to pick the file and
' writes the chosen folder and path back through ByRef arguments. The connection-string builders
' choose a provider format from a type code. The schema helpers read table or column metadata and
' report a missing column or table as False, showing exceptions in a message box instead of
' throwing.
Imports System.Data.OleDb

Module VbSceltaArchivi
    ''' <summary>
    ''' Returns True only when a file whose name matches NomeDatabaseIniziale, ignoring case, exists
    ''' at the resolved path; on success StringaDatabaseIniziale is overwritten with that full path,
    ''' and CartellaDataBase may be rewritten to the default folder or to the folder picked in the
    ''' dialog.
    ''' </summary>
    Public Function AggiornaSettaggio(ByRef StringaDatabaseIniziale As String, ByVal NomeDatabaseIniziale As String, ByRef CartellaDataBase As String, ByVal StringaSettaggio As String) As Boolean
        Dim Sicuro As String = ""
        Dim Database As String = ""
        Dim Archivio As String
        Dim CartellaApplicazione As String
        Dim NomeProdotto As String

        Dim mDirectoryCorrente As String = ""
        Dim TipoArchivio As String = "(*.mdb)|*.mdb"


        'impostazioni generali
        If StringaSettaggio = "" Then
            MsgBox("Impossibile aggiornare il settatto", MsgBoxStyle.Critical, "Errore")
            Return False
        End If

        Archivio = NomeDatabaseIniziale

        CartellaApplicazione = Application.ExecutablePath
        NomeProdotto = Application.ProductName

        ' Dir returns just the file name when the path exists and an empty string otherwise, so
        ' Database holds the name to compare with Archivio.
        If StringaDatabaseIniziale > "" Then
            Database = Dir(StringaDatabaseIniziale)
        End If

        'controlla se il percorso è sconosciuto
        If CartellaDataBase = "" Then
            ' For example, a startup folder "C:\App" becomes "C:\App\Archivi"; trimming first
            ' avoids a doubled separator when the path already ends in a backslash.
            CartellaDataBase = Application.StartupPath

            'elimina l'ultimo carattere
            CartellaDataBase = CartellaDataBase.TrimEnd("\"c)

            'aggiunhge la sottocartello Archivi
            CartellaDataBase = CartellaDataBase & "\Archivi"

        End If

        CartellaDataBase = CartellaDataBase.Trim

        ' mDirectoryCorrente is still empty here, so this branch always runs and builds folder
        ' plus file name, e.g. "C:\App\Archivi\Stipendi.mdb".
        If mDirectoryCorrente = "" Or UCase(Database) <> UCase(Archivio) Then
            Database = ""
            CartellaApplicazione = CartellaDataBase.TrimEnd("\"c)
            mDirectoryCorrente = CartellaApplicazione & "\" & Archivio
        End If


        ' A non-empty result that matches Archivio means the file exists at the candidate path.
        Database = Dir(mDirectoryCorrente)

        If mDirectoryCorrente = "" Or UCase(Database) <> UCase(Archivio) Then
            ' The dialog appears only when the file was not found; TrovaArchivi writes the picked
            ' path into mDirectoryCorrente and its folder into CartellaDataBase, while Cancel
            ' leaves mDirectoryCorrente as it was, so the next check fails.
            If TrovaArchivi(CartellaDataBase, Archivio, TipoArchivio, mDirectoryCorrente) Then
                If NomeDatabaseIniziale > "" Then
                Else
                End If
            End If

        End If

        ' Re-checks after the dialog: the file must exist and its name must match Archivio
        ' ignoring case, otherwise the user is warned and False is returned.
        Database = Dir(mDirectoryCorrente)
        If mDirectoryCorrente = "" Or UCase(Database) <> UCase(Archivio) Then
            Sicuro = CType(MsgBox("Posizione archivio " & Archivio & " sconosciuta", MsgBoxStyle.Critical, "Attenzione"), String)
            Return False
        End If
        'impostazione finale sulle stringhe
        StringaDatabaseIniziale = mDirectoryCorrente
        Return True

    End Function

    ''' <summary>
    ''' Shows an OpenFileDialog preset to the folder and expected name, which is Stipendi.mdb when
    ''' Archivio is empty. Returns True only when the chosen path ends with that name; it then sets
    ''' Database to the full path and CartellaDatabase to its folder, and fills Archivio from the
    ''' picked file if it was empty.
    ''' </summary>
    Public Function TrovaArchivi(ByRef CartellaDatabase As String,
                                 ByRef Archivio As String,
                                 ByVal TipoArchivio As String,
                                 ByRef Database As String) As Boolean
        Dim NomeArchivio As String

        NomeArchivio = Archivio

        'impostazioni predefinite
        'mdb = Microsoft Access
        If Archivio = "" Then
            NomeArchivio = "Stipendi.mdb"
        Else
            NomeArchivio = Archivio
        End If
        If CartellaDatabase = "" Then
            CartellaDatabase = Application.StartupPath
        End If

        Dim findDb As New OpenFileDialog
        Try
            With findDb
                .Title = "Fornire la posizione del file " & NomeArchivio
                .Filter = TipoArchivio
                .InitialDirectory = CartellaDatabase
                .FileName = NomeArchivio
                .Multiselect = False
                .ShowReadOnly = True
                .DefaultExt = TipoArchivio
                If .ShowDialog() = DialogResult.Cancel Or .FileName = "" Then Return False
                ' The tail of the full path is compared ignoring case, so "C:\Dati\Stipendi.mdb"
                ' passes for "stipendi.mdb"; a file with another name returns False without
                ' changing Database or the folder.
                If Right(UCase(.FileName), Len(NomeArchivio)) = UCase(NomeArchivio) Then
                    Database = .FileName
                    Dim Sicuro As String = .SafeFileName
                    Dim c As Short

                    c = InStrRev(Database, IO.Path.DirectorySeparatorChar)
                    ' The folder is everything before the last separator, as the file system
                    ' spells it. For example, "C:\Dati\Stipendi.mdb" gives c = 8 and "C:\Dati".
                    CartellaDatabase = Left(.FileName, c - 1)
                    If Archivio = "" Then Archivio = .SafeFileName
                Else
                    Return False
                End If
            End With
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ricerca Archivi")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a Jet 4.0 OLE DB string from a type code compared ignoring case: MDB embeds the
    ''' database password, DBF uses dBASE IV, and XLS uses Excel 5.0, each with Archivio as the data
    ''' source. Any other code leaves StringaConnessione unchanged.
    ''' </summary>
    Public Sub ImpostaStringaPerConnessione(ByVal TipoArchivio As String,
                                            ByVal Archivio As String,
                                            ByRef StringaConnessione As String,
                                            ByVal MiaPassword As String)

        If UCase(TipoArchivio) = "MDB" Then

            StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Archivio & "; Jet OLEDB:Database Password= '" & MiaPassword & "';Persist Security Info=False;"

        ElseIf UCase(TipoArchivio) = "DBF" Then
            StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source= " & Archivio & ";Extended Properties=dBASE IV;User ID=Admin;Password=;"
        ElseIf UCase(TipoArchivio) = "XLS" Then
            StringaConnessione = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Archivio & ";Extended Properties= Excel 5.0;"

        End If

    End Sub

    ''' <summary>
    ''' Produces a bracketed source prefix such as "[dBase IV;Database=C:\Dati]." for qualifying a
    ''' table name inside a Jet SQL statement; an unknown code leaves StringaConnessione unchanged.
    ''' </summary>
    Public Sub StringaConnessioneBackup(TipoArchivio As String, Archivio As String, ByRef StringaConnessione As String, ByVal MiaPassword As String)

        If UCase(TipoArchivio) = "XLS_8" Then
            StringaConnessione = "[Excel 8.0;Database=" & Archivio & "]."
        ElseIf UCase(TipoArchivio) = "DBF" Then
            StringaConnessione = "[dBase IV;Database=" & Archivio & "]."
        ElseIf UCase(TipoArchivio) = "PARAD" Then
            StringaConnessione = "[Paradox 4.X;database=" & Archivio & "]."
        End If

    End Sub

    ''' <summary>
    ''' Runs SELECT * only to obtain the reader's schema table, which has one row per column with a
    ''' ColumnName field; ConfrontaSchemaTabella and AnalizzaSchemaAnagrafe search rows of that
    ''' shape. Finally closes the connection on both success and failure.
    ''' </summary>
    Friend Function TrovaSchemaTabella(ByVal Connessione As String,
                                       ByVal NomeTabella As String,
                                       ByRef SchemaTabella As DataTable) As Boolean

        'Verifica Sintassi della query
        Dim StringaConnessione As String
        Dim StringaSelect As String
        Dim miaconnessioneOLDB As OleDbConnection

        Dim CommandForStrutturaTabella As OleDbCommand
        Dim rs As OleDbDataReader

        StringaConnessione = Connessione
        ' Doubling "]" keeps a bracketed name valid, e.g. "A]B" becomes "[A]]B]".
        StringaSelect = "Select * From [" & Replace(NomeTabella, "]", "]]") & "]"

        miaconnessioneOLDB = New OleDbConnection(StringaConnessione)

        Try
            miaconnessioneOLDB.Open()

            'recupera lo schema della tabella
            CommandForStrutturaTabella = New OleDbCommand(StringaSelect, miaconnessioneOLDB)
            rs = CommandForStrutturaTabella.ExecuteReader()
            SchemaTabella = rs.GetSchemaTable()
            rs.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore  Schema Tabella")
            Return False
        Finally
            miaconnessioneOLDB.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' TabellaEsterna must be a schema table as produced by TrovaSchemaTabella. Returns False if
    ''' any column of TabellaInterna has no row with that ColumnName; extra external columns are
    ''' allowed, and an empty TabellaInterna gives True.
    ''' </summary>
    Friend Function ConfrontaSchemaTabella(ByVal TabellaInterna As DataTable, ByVal TabellaEsterna As DataTable) As Boolean
        Dim myDataColumn As DataColumn
        Dim strConcatenazione As String
        Dim Risultato As Boolean = True

        Try
            For Each myDataColumn In TabellaInterna.Columns
                strConcatenazione = myDataColumn.ColumnName
                ' Single quotes are doubled for the filter expression, e.g. "Dell'Anno" becomes
                ' 'Dell''Anno'.
                Dim myDataRows As DataRow() = TabellaEsterna.Select("ColumnName = '" & Replace(strConcatenazione, "'", "''") & "'")
                If myDataRows.Length = 0 Then Risultato = False
            Next myDataColumn
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Return False
        End Try
        Return Risultato

    End Function

    ''' <summary>
    ''' True only when the schema table lists all four year and month columns; like
    ''' ConfrontaSchemaTabella, it searches ColumnName rows rather than the table's own DataColumns.
    ''' </summary>
    Friend Function AnalizzaSchemaAnagrafe(ByVal TabellaEsterna As DataTable) As Boolean
        Dim ElencoColonne As String()

        Dim Risultato As Boolean

        ElencoColonne = {"AnnoPensione", "MesePensione", "AnnoStipendio", "MeseStipendio"}

        Risultato = True

        Try
            For i As Integer = 0 To ElencoColonne.Count - 1
                Dim Colonna As String = ElencoColonne(i)

                Dim myDataRows As DataRow() = TabellaEsterna.Select("ColumnName = '" & ElencoColonne(i) & "'")
                If myDataRows.Length = 0 Then Risultato = False
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Return False
        End Try

        Return Risultato

    End Function

    ''' <summary>
    ''' Unlike the schema-table checks, this looks at the table's actual DataColumns with an exact,
    ''' case-sensitive comparison, returning True at the first match.
    ''' </summary>
    Friend Function VericaPresenzaColonna(ByVal NomeColonna As String, TabellaEsterna As DataTable) As Boolean

        Dim myDataColumn As DataColumn
        Dim Risultato As Boolean

        Risultato = False

        Try

            For Each myDataColumn In TabellaEsterna.Columns
                If myDataColumn.ColumnName = NomeColonna Then Return True
            Next myDataColumn
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Return False
        End Try

        Return Risultato

    End Function

    ''' <summary>
    ''' Reads the provider's Tables metadata, keeps only plain tables and linked tables, and
    ''' compares each name exactly with NomeTabella.
    ''' </summary>
    Friend Function VericaPresenzaTabella(ByVal NomeTabella As String, ByVal Connessione As String) As Boolean


        Dim myConnection As OleDbConnection
        Dim myDataTable As DataTable
        Dim myDataRowView As DataRowView
        Dim myELenco As String
        Dim miaConnessione As String

        Dim Risultato As Boolean

        Risultato = False

        miaConnessione = Connessione
        myConnection = New OleDbConnection(miaConnessione)
        Try
            myConnection.Open()
            myDataTable = myConnection.GetSchema("Tables")
            myDataTable.DefaultView.RowFilter = "Table_Type = 'Table' or Table_Type = 'LINK' "
            ' The schema table is already in memory, so the connection can close before the loop;
            ' the later Close in Finally has no effect on a closed connection.
            myConnection.Close()

            For Each myDataRowView In myDataTable.DefaultView
                myELenco = CType(myDataRowView.Item("Table_Name"), String)

                'VERIFICA SE FINISCE CON $
                If myELenco.EndsWith("$") Then
                    myELenco = myELenco.Substring(0, myELenco.Length - 1)
                End If

                If NomeTabella = myELenco Then Return True

            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore  Schema Tabella")
            Return False
        Finally
            myConnection.Close()
        End Try

        Return Risultato

    End Function

End Module
