' Stand-in for the Jet/OleDb command, which does not exist on this platform: it runs the
' Jet SQL on SQLite through Mono.Data.Sqlite, rewriting what SQLite does not know
' (DELETE *, SELECT * INTO an Excel workbook, SELECT * FROM [Sheet$] on a workbook).
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Inherits DbCommand

        Private Shared ReadOnly DeleteStar As New Regex("^\s*DELETE\s+\*\s+FROM\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly SelectIntoExcel As New Regex("^\s*SELECT\s+\*\s+INTO\s+\[Excel[^;\]]*;\s*Database=([^\]]+)\]\.\[([^\]]+)\]\s+FROM\s+(.+?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private Shared ReadOnly SelectSheet As New Regex("^\s*SELECT\s+\*\s+FROM\s+\[([^\]]+)\$\]\s*;?\s*$", RegexOptions.IgnoreCase)

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()
        Private _commandText As String = ""
        Private _commandType As CommandType = CommandType.Text
        Private _commandTimeout As Integer = 30
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(commandText As String, connection As OleDbConnection)
            _commandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return _commandText
            End Get
            Set(value As String)
                _commandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' CommandType is only stored: the text is always run as SQL, so StoredProcedure and
        ''' TableDirect have no effect, unlike the public class.
        ''' </summary>
        Public Overrides Property CommandType As CommandType
            Get
                Return _commandType
            End Get
            Set(value As CommandType)
                _commandType = value
            End Set
        End Property

        ''' <summary>
        ''' The timeout is kept but never passed to the SQLite command.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
            Get
                Return _commandTimeout
            End Get
            Set(value As Integer)
                _commandTimeout = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible As Boolean

        Public Overrides Property UpdatedRowSource As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' The transaction is only stored and never reaches the SQLite command.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        ''' <summary>
        ''' Cancel does nothing in this stub, while the public OleDbCommand asks the provider to
        ''' stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, while the public OleDbCommand prepares the statement on the
        ''' data source and throws if the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        ' The SQLite command for the given text, with the ? parameters bound by position.
        Private Function ComandoSqlite(testo As String) As SqliteCommand
            If _connection Is Nothing OrElse _connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("The command needs an open connection.")
            End If
            Dim cmd As New SqliteCommand(DeleteStar.Replace(testo, "DELETE FROM"), _connection.Sqlite)
            For Each p As OleDbParameter In _parameters
                cmd.Parameters.Add(New SqliteParameter() With {.Value = p.ValoreSqlite()})
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Dim excel As Match = SelectIntoExcel.Match(_commandText)
            If excel.Success Then
                Dim tabella As New DataTable(excel.Groups(2).Value.Trim())
                Using cmd As SqliteCommand = ComandoSqlite("SELECT * FROM " & excel.Groups(3).Value)
                    tabella.Load(cmd.ExecuteReader())
                End Using
                OleDbExcel.Scrivi(OleDbConnection.PercorsoFile(excel.Groups(1).Value.Trim()), tabella)
                Return tabella.Rows.Count
            End If
            Using cmd As SqliteCommand = ComandoSqlite(_commandText)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ComandoSqlite(_commandText)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ExecuteDbDataReader(CommandBehavior.Default))
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            If _connection IsNot Nothing AndAlso _connection.IsExcel AndAlso _connection.Workbook IsNot Nothing Then
                Dim foglio As Match = SelectSheet.Match(_commandText)
                If Not foglio.Success Then Throw New OleDbException("Only SELECT * FROM [Sheet$] is read from a workbook.", Nothing)
                Return OleDbExcel.Foglio(_connection.Workbook, foglio.Groups(1).Value).CreateDataReader()
            End If
            ' Disposed at once, the SQLite command goes when its reader is closed.
            Dim cmd As SqliteCommand = ComandoSqlite(_commandText)
            Dim lettore As SqliteDataReader = cmd.ExecuteReader(behavior)
            cmd.Dispose()
            Return lettore
        End Function

    End Class

    ''' <summary>
    ''' Only GetSchemaTable and Close are offered, unlike the public OleDbDataReader, which also
    ''' reads rows and values.
    ''' </summary>
    Public Class OleDbDataReader

        Private ReadOnly _reader As DbDataReader

        Friend Sub New(reader As DbDataReader)
            _reader = reader
        End Sub

        Public Function GetSchemaTable() As DataTable
            Return _reader.GetSchemaTable()
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub

    End Class

End Namespace
