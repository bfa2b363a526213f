' Stand-in for the Jet/OleDb parameters, which do not exist on this platform: they are
' bound to SQLite's ? marks by position, their @names serving only to reach them.
Imports System.Collections
Imports System.Data.Common
Imports System.Globalization

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only a few of the public enum's members exist here.
    ''' </summary>
    Public Enum OleDbType
        [Integer] = 3
        [Single] = 4
        [Date] = 7
        [Boolean] = 11
        [Decimal] = 14
        DBDate = 133
        DBTimeStamp = 135
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, type As OleDbType)
            ParameterName = name
            OleDbType = type
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are independent here, while the public class sets each one when the
        ''' other is assigned.
        ''' </summary>
        Public Property OleDbType As OleDbType
        Public Overrides Property DbType As DbType = DbType.Object
        ''' <summary>
        ''' Direction, Size and IsNullable are only stored: every parameter goes to SQLite as input,
        ''' and no output value is copied back.
        ''' </summary>
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub

        ' What SQLite gets: a date given as text (M/d/yyyy, as Jet takes it) becomes a date.
        Friend Function ValoreSqlite() As Object
            If Value Is Nothing OrElse TypeOf Value Is DBNull Then Return DBNull.Value
            If TypeOf Value Is String AndAlso (OleDbType = OleDbType.DBDate OrElse OleDbType = OleDbType.Date OrElse OleDbType = OleDbType.DBTimeStamp) Then
                Return DateTime.Parse(CStr(Value), CultureInfo.InvariantCulture)
            End If
            Return Value
        End Function

    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _lista As New Generic.List(Of OleDbParameter)

        Public Overloads Function Add(name As String, type As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter(name, type)
            _lista.Add(p)
            Return p
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter() With {.ParameterName = name, .Value = value}
            _lista.Add(p)
            Return p
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return _lista(index)
            End Get
            Set(value As OleDbParameter)
                _lista(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(name As String) As OleDbParameter
            Get
                Return _lista(IndiceDi(name))
            End Get
            Set(value As OleDbParameter)
                _lista(IndiceDi(name)) = value
            End Set
        End Property

        Private Function IndiceDi(name As String) As Integer
            Dim i As Integer = IndexOf(name)
            If i < 0 Then Throw New IndexOutOfRangeException("No parameter named " & name & ".")
            Return i
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _lista.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _lista
            End Get
        End Property

        ''' <summary>
        ''' No check is made here: null is added as it is, and so is a parameter already held by
        ''' this or another collection, where the public class throws.
        ''' </summary>
        Public Overrides Function Add(value As Object) As Integer
            _lista.Add(CType(value, OleDbParameter))
            Return _lista.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            _lista.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return _lista.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(_lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _lista.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return _lista.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return _lista.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            _lista.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            _lista.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            _lista.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            _lista.RemoveAt(IndiceDi(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return _lista(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return _lista(IndiceDi(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            _lista(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            _lista(IndiceDi(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

End Namespace
