' Stand-in for the Jet/OleDb command builder, which does not exist on this platform. Like
' Jet's, it writes ? marks and [quoted] names, sets every column in SELECT order and finds
' the row by its key alone; it reads the columns and the key from SQLite, opening a
' closed connection for it.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    Public Class OleDbCommandBuilder

        Private ReadOnly _adapter As OleDbDataAdapter
        Private _insert, _update, _delete As OleDbCommand

        ''' <summary>
        ''' Unlike the public builder, it does not attach itself to the adapter, so Update uses
        ''' these commands only when they are set on the adapter's Insert, Update and Delete
        ''' commands.
        ''' </summary>
        Public Sub New(adapter As OleDbDataAdapter)
            _adapter = adapter
        End Sub

        Public Function GetInsertCommand() As OleDbCommand
            Costruisci()
            Return _insert
        End Function

        Public Function GetUpdateCommand() As OleDbCommand
            Costruisci()
            Return _update
        End Function

        Public Function GetDeleteCommand() As OleDbCommand
            Costruisci()
            Return _delete
        End Function

        Private Shared Function Vero(r As DataRow, colonna As String) As Boolean
            Return r.Table.Columns.Contains(colonna) AndAlso Not IsDBNull(r(colonna)) AndAlso CBool(r(colonna))
        End Function

        Private Sub Costruisci()
            ' The commands are built once and then reused; a later change to SelectCommand is not
            ' seen, and no RefreshSchema exists to clear them.
            If _insert IsNot Nothing Then Return
            Dim selezione As OleDbCommand = _adapter.SelectCommand
            If selezione Is Nothing OrElse selezione.Connection Is Nothing Then
                Throw New InvalidOperationException("The DataAdapter.SelectCommand property needs to be initialized.")
            End If
            Dim schema As DataTable
            Dim chiusa As Boolean = selezione.Connection.State = ConnectionState.Closed
            If chiusa Then selezione.Connection.Open()
            Try
                Using lettore As DbDataReader = CType(selezione, DbCommand).ExecuteReader(CommandBehavior.KeyInfo Or CommandBehavior.SchemaOnly)
                    schema = lettore.GetSchemaTable()
                End Using
            Finally
                If chiusa Then selezione.Connection.Close()
            End Try

            ' A key column that the SELECT leaves out comes back hidden: the key is then
            ' incomplete, as for a view, and there is no statement to write.
            Dim tabella As String = ""
            Dim chiaveNascosta As Boolean
            Dim colonne As New Generic.List(Of DataRow), chiavi As New Generic.List(Of DataRow)
            For Each r As DataRow In schema.Rows
                If Vero(r, "IsHidden") Then
                    chiaveNascosta = chiaveNascosta OrElse Vero(r, "IsKey")
                    Continue For
                End If
                If IsDBNull(r("BaseTableName")) Then Continue For ' a computed column
                colonne.Add(r)
                If Vero(r, "IsKey") Then chiavi.Add(r)
                tabella = "[" & CStr(r("BaseTableName")) & "]"
            Next
            If chiavi.Count = 0 OrElse chiaveNascosta Then
                Throw New InvalidOperationException("Dynamic SQL generation for the UpdateCommand is not supported against a SelectCommand that does not return any key column information.")
            End If

            _insert = New OleDbCommand("", selezione.Connection)
            _update = New OleDbCommand("", selezione.Connection)
            _delete = New OleDbCommand("", selezione.Connection)
            Dim nomi, segni, assegna, dove As New Generic.List(Of String)
            For Each r As DataRow In colonne
                Dim nome As String = "[" & CStr(r("BaseColumnName")) & "]"
                nomi.Add(nome)
                segni.Add("?")
                assegna.Add(nome & " = ?")
                _insert.Parameters.Add(Parametro(r, "@", DataRowVersion.Current))
                _update.Parameters.Add(Parametro(r, "@", DataRowVersion.Current))
            Next
            ' The WHERE holds the key columns alone; the public builder's default ConflictOption,
            ' CompareAllSearchableValues, also compares the other columns' original values.
            For Each r As DataRow In chiavi
                dove.Add("([" & CStr(r("BaseColumnName")) & "] = ?)")
                _update.Parameters.Add(Parametro(r, "@Original_", DataRowVersion.Original))
                _delete.Parameters.Add(Parametro(r, "@Original_", DataRowVersion.Original))
            Next
            _insert.CommandText = "INSERT INTO " & tabella & " (" & String.Join(", ", nomi) & ") VALUES (" & String.Join(", ", segni) & ")"
            _update.CommandText = "UPDATE " & tabella & " SET " & String.Join(", ", assegna) & " WHERE (" & String.Join(" AND ", dove) & ")"
            _delete.CommandText = "DELETE FROM " & tabella & " WHERE (" & String.Join(" AND ", dove) & ")"
            For Each c As OleDbCommand In {_insert, _update, _delete}
                c.UpdatedRowSource = UpdateRowSource.None
            Next
        End Sub

        Private Shared Function Parametro(r As DataRow, prefisso As String, versione As DataRowVersion) As OleDbParameter
            Return New OleDbParameter() With {.ParameterName = prefisso & CStr(r("BaseColumnName")),
                .SourceColumn = CStr(r("ColumnName")), .SourceVersion = versione}
        End Function

    End Class

End Namespace
