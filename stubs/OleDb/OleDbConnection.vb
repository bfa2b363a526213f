' Stand-in for the Jet/OleDb connection, which does not exist on this platform: the
' Access databases are SQLite files under their .mdb names, reached through
' Mono.Data.Sqlite; an Excel workbook named in Extended Properties is read through NPOI.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _dataSource As String = ""
        Private _excel As Boolean
        Private _state As ConnectionState = ConnectionState.Closed
        Friend Sqlite As SqliteConnection
        Friend Workbook As NPOI.SS.UserModel.IWorkbook

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' Only Data Source and Extended Properties count; Provider, passwords and the
        ' other Jet keys are ignored.
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                If _state <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is open.")
                _connectionString = If(value, "")
                _dataSource = ""
                _excel = False
                For Each parte As String In _connectionString.Split(";"c)
                    Dim i As Integer = parte.IndexOf("="c)
                    If i < 0 Then Continue For
                    Dim chiave As String = parte.Substring(0, i).Trim()
                    Dim valore As String = parte.Substring(i + 1).Trim()
                    If String.Equals(chiave, "Data Source", StringComparison.OrdinalIgnoreCase) Then _dataSource = valore
                    If String.Equals(chiave, "Extended Properties", StringComparison.OrdinalIgnoreCase) Then
                        _excel = valore.IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0
                    End If
                Next
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return _dataSource
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Always empty here, where the public class gives the provider's version and throws while
        ''' the connection is closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        ' A Jet path: backslashes become slashes, a relative path is taken from the
        ' current folder, and the file name is matched regardless of case.
        Friend Shared Function PercorsoFile(percorso As String) As String
            Dim pieno As String = Path.GetFullPath(percorso.Replace("\"c, "/"c))
            Dim cartella As String = Path.GetDirectoryName(pieno)
            If Not File.Exists(pieno) AndAlso Directory.Exists(cartella) Then
                For Each f As String In Directory.GetFiles(cartella)
                    If String.Equals(Path.GetFileName(f), Path.GetFileName(pieno), StringComparison.OrdinalIgnoreCase) Then Return f
                Next
            End If
            Return pieno
        End Function

        Public Overrides Sub Open()
            If _state <> ConnectionState.Closed Then Throw New InvalidOperationException("The connection is already open.")
            If _dataSource = "" Then Throw New InvalidOperationException("The ConnectionString property has not been initialized.")
            Dim percorso As String = PercorsoFile(_dataSource)
            If Not File.Exists(percorso) Then
                Throw New OleDbException("Could not find file '" & percorso & "'.", Nothing)
            End If
            Try
                If _excel Then
                    Workbook = OleDbExcel.Leggi(percorso)
                Else
                    Sqlite = New SqliteConnection("Data Source=" & percorso & ";FailIfMissing=True")
                    Sqlite.Open()
                    Using pragma As New SqliteCommand("PRAGMA foreign_keys=ON", Sqlite)
                        pragma.ExecuteNonQuery()
                    End Using
                End If
            Catch ex As Exception
                If Sqlite IsNot Nothing Then Sqlite.Dispose()
                Sqlite = Nothing
                Throw New OleDbException(ex.Message, ex)
            End Try
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
            Workbook = Nothing
            _state = ConnectionState.Closed
        End Sub

        ' "Tables": one row per table or view (per sheet, named Name$, for a workbook)
        ' with TABLE_NAME and TABLE_TYPE.
        Public Overrides Function GetSchema(collectionName As String) As DataTable
            If _state <> ConnectionState.Open Then Throw New InvalidOperationException("The connection is closed.")
            ' Only the Tables collection is known, and its rows carry just TABLE_NAME and
            ' TABLE_TYPE, where the public class offers more collections and columns such as
            ' TABLE_CATALOG and TABLE_SCHEMA.
            If Not String.Equals(collectionName, "Tables", StringComparison.OrdinalIgnoreCase) Then Throw New ArgumentException(collectionName)
            Dim tabelle As New DataTable("Tables")
            tabelle.Columns.Add("TABLE_NAME", GetType(String))
            tabelle.Columns.Add("TABLE_TYPE", GetType(String))
            If _excel Then
                For i As Integer = 0 To Workbook.NumberOfSheets - 1
                    tabelle.Rows.Add(Workbook.GetSheetName(i) & "$", "TABLE")
                Next
            Else
                Using cmd As New SqliteCommand("SELECT name, upper(type) FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite%' ORDER BY name", Sqlite),
                      lettore As SqliteDataReader = cmd.ExecuteReader()
                    While lettore.Read()
                        tabelle.Rows.Add(lettore.GetString(0), lettore.GetString(1))
                    End While
                End Using
            End If
            Return tabelle
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Transactions always throw here, while the public class supports them.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Friend ReadOnly Property IsExcel As Boolean
            Get
                Return _excel
            End Get
        End Property

    End Class

    Public Class OleDbException
        Inherits DbException

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub

    End Class

End Namespace
