' Gives the DtsCalcoli dataset typed access to two row kinds. DatiUtiliPensioneRow gets methods
' that test three columns for DBNull or reset them to DBNull. DatiCalcolatiRow exposes its columns
' as read/write properties that convert each cell to String, Date, Short or Decimal. Every
' accessor reaches its DataColumn through a table reference held by the row, so no column is
' looked up by name. A getter called on a cell that holds DBNull throws StrongTypingException, so
' callers check for null before reading, or make sure a value was written.
Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet

    Partial Public Class DatiUtiliPensioneRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Puts DBNull.Value in the cell rather than Nothing, because DBNull is the marker that
        ''' DataRow.IsNull looks for. After this call, a typed read of the column fails instead of
        ''' returning a date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub SetDataPensioneAnticipata_ForneroNull()
            ' The write goes through the DataRow indexer like any other assignment. The table's
            ' column-change events fire, and the row's current version changes.
            Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_ForneroColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only when the cell holds DBNull. Call it before reading the matching typed
        ''' value, so that an empty column is found without catching an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function IsDataPensioneAnticipata_Quota100Null() As Boolean
            ' IsNull(DataColumn) checks the row's current version. A deleted row has no current
            ' version, so on a deleted row this call throws instead of returning a Boolean.
            Return Me.IsNull(Me.tableDatiUtiliPensione.DataPensioneAnticipata_Quota100Column)
        End Function

        ''' <summary>
        ''' Use this to clear a date that no longer applies. Writing Nothing through a Date property
        ''' would not give DBNull, because a Date value type has no null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub SetDataPensioneAnticipata_Quota100Null()
            ' Clearing the cell here makes IsDataPensioneAnticipata_Quota100Null return True on
            ' the next call for this row.
            Me(Me.tableDatiUtiliPensione.DataPensioneAnticipata_Quota100Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same DBNull test as the methods above, applied to the Spiega column. An empty string in
        ''' the cell is a real value, so this returns False for it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Function IsSpiegaNull() As Boolean
            ' The check uses the column object held by the row's table reference, so it keeps
            ' working if the column is renamed in the table definition.
            Return Me.IsNull(Me.tableDatiUtiliPensione.SpiegaColumn)
        End Function

        ''' <summary>
        ''' Resets Spiega to DBNull. Use this, not an empty string, when later code relies on
        ''' IsSpiegaNull to find an unset value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub SetSpiegaNull()
            ' DBNull is written even if the column disallows nulls. In that case DataRow raises
            ' the constraint error from this assignment or when the edit ends.
            Me(Me.tableDatiUtiliPensione.SpiegaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Partial Public Class DatiCalcolatiRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed reference to the owning table, assigned once in the constructor. Every property
        ''' below reads its DataColumn from it, so the row relies on belonging to a
        ''' DatiCalcolatiDataTable for its whole life.
        ''' </summary>
        Private tableDatiCalcolati As DatiCalcolatiDataTable

        ''' <summary>
        ''' Friend scope with a DataRowBuilder argument means rows are made through the table, for
        ''' example with DataTable.NewRow, never directly by outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table. Me.Table has a value only after
            ' this call, which is why the cast comes next.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder comes from another table type. A
            ' mismatched row therefore fails at creation, not at its first property access.
            Me.tableDatiCalcolati = CType(Me.Table, DatiCalcolatiDataTable)
        End Sub

        ''' <summary>
        ''' Read/write String view of the CodiceDipende cell. Reading a cell that was never set, on
        ''' a column without a default value, ends in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property CodiceDipende() As String
            Get
                ' Every getter in this class follows the same steps: fetch the cell through the
                ' indexer, convert it with CType, and turn an InvalidCastException into a
                ' StrongTypingException that keeps the original as its inner exception.
                Try
                    ' For a String target, CType on DBNull raises InvalidCastException in VB. An
                    ' empty string, by contrast, converts fine and is returned unchanged.
                    Return CType(Me(Me.tableDatiCalcolati.CodiceDipendeColumn), String)
                Catch e As Global.System.InvalidCastException
                    ' Any InvalidCastException ends up here, so the message speaks of DBNull
                    ' whatever made the cast fail. The inner exception e carries the real cause.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' The DataRow indexer checks the value against the column's type and settings, so
                ' errors such as a too-long string come from this assignment. The property adds no
                ' check of its own.
                Me(Me.tableDatiCalcolati.CodiceDipendeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so this getter cannot signal a missing date by returning Nothing.
        ''' A null cell always surfaces as an exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property DataPensione() As Date
            Get
                Try
                    ' If the cell holds a boxed Date, CType just unboxes it. If it holds DBNull,
                    ' the cast fails and the catch below takes over.
                    Return CType(Me(Me.tableDatiCalcolati.DataPensioneColumn), Date)
                Catch e As Global.System.InvalidCastException
                    ' Callers that can meet rows without this date should test the cell with
                    ' IsNull(DataPensioneColumn) first. Catching this exception is the costlier
                    ' path.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Writing Date.MinValue stores a real value, not a null. Only an explicit DBNull
                ' write empties the cell again.
                Me(Me.tableDatiCalcolati.DataPensioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same Date conversion as DataPensione, for the DataCessazione column. The two cells are
        ''' independent, and nothing here checks how one date relates to the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property DataCessazione() As Date
            Get
                Try
                    ' A DBNull cell makes this cast throw, and the exception is rewrapped below
                    ' with this column's name, so the failing column can be told apart from the
                    ' other date columns.
                    Return CType(Me(Me.tableDatiCalcolati.DataCessazioneColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Setting the value on a row inside BeginEdit holds change events and constraint
                ' checks until EndEdit. Outside an edit they apply at once.
                Me(Me.tableDatiCalcolati.DataCessazioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date view of DataFineRetributivo. Like the other Date properties, a stored time of day
        ''' is returned exactly as it was stored, with no truncation here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property DataFineRetributivo() As Date
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.DataFineRetributivoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines with & only for length. The
                    ' joined text matches the one-line messages of the other properties.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineRetributivo' nella tabella 'DatiCalcolati' è DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' The assignment boxes the Date into the cell. A later read unboxes the same
                ' value, so a write followed by a read returns what was written.
                Me(Me.tableDatiCalcolati.DataFineRetributivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date view of DataInizioContributivo. Reading throws StrongTypingException while the cell
        ''' holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property DataInizioContributivo() As Date
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.DataInizioContributivoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception e is passed on, so the stack trace still shows the
                    ' failed conversion under the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'DatiCalcolati' è DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableDatiCalcolati.DataInizioContributivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date view of the BakDataContributivo column. Nothing in this class copies
        ''' DataInizioContributivo into it; its value comes only from what callers write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property BakDataContributivo() As Date
            Get
                Try
                    ' The cast depends on the cell holding a Date or DBNull. Any other stored type
                    ' also ends in the DBNull-worded exception below.
                    Return CType(Me(Me.tableDatiCalcolati.BakDataContributivoColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'BakDataContributivo' nella tabella 'DatiCalcolati' è DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Writing here does not touch DataInizioContributivo or any other column. Each
                ' property works only on its own cell.
                Me(Me.tableDatiCalcolati.BakDataContributivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short holds -32768 to 32767. At a caller with an Integer value, converting 40000 to
        ''' Short raises OverflowException before this setter runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClasseOggi() As Short
            Get
                Try
                    ' CType to Short unboxes the stored Int16. On DBNull it fails and the catch
                    ' rewraps the error for ClasseOggi.
                    Return CType(Me(Me.tableDatiCalcolati.ClasseOggiColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseOggi' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.ClasseOggiColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Years half of a years/months pair. The class does not keep AnniDiRuolo and MesidiRuolo
        ''' consistent with each other, so callers must write both.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniDiRuolo() As Short
            Get
                Try
                    ' Reading gives the stored Short unchanged. A value of 0 is a real value and
                    ' is different from a DBNull cell, which throws.
                    Return CType(Me(Me.tableDatiCalcolati.AnniDiRuoloColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDiRuolo' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniDiRuoloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Months are stored exactly as given. Writing 14 keeps 14, and no code here carries 12 of
        ''' those months over into AnniDiRuolo.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesidiRuolo() As Short
            Get
                Try
                    ' Same Short conversion as AnniDiRuolo. Each half of the pair can be DBNull on
                    ' its own, so reading one successfully says nothing about the other.
                    Return CType(Me(Me.tableDatiCalcolati.MesidiRuoloColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesidiRuolo' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesidiRuoloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short view of AnniDiBuonuscita, with no range check beyond what the Short type itself
        ''' allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniDiBuonuscita() As Short
            Get
                Try
                    ' A DBNull cell produces the StrongTypingException below, not a default of 0.
                    Return CType(Me(Me.tableDatiCalcolati.AnniDiBuonuscitaColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniDiBuonuscita' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniDiBuonuscitaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Years half of the FineAnno pair, read and written independently of MesiPensioneFineAnno.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensioneFineAnno() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneFineAnnoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneFineAnno' nella tabella 'DatiCalcolati' è DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' Negative values pass through, because only the Short range and the column's own
                ' settings limit what is stored.
                Me(Me.tableDatiCalcolati.AnniPensioneFineAnnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Months half of the FineAnno pair. As with MesidiRuolo, a value of 12 or more is stored
        ''' without any carry into years.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensioneFineAnno() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneFineAnnoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneFineAnno' nella tabella 'DatiCalcolati' è DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensioneFineAnnoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short years value for AnniPensione, which pairs with MesiPensione below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensione() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' Storing a value here leaves the suffixed variants such as AnniPensione92 and
                ' AnniPensione2011 untouched, because each is a separate column.
                Me(Me.tableDatiCalcolati.AnniPensioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Months value paired with AnniPensione. If only one of the two was written, reading the
        ''' other throws while it still holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensione() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The numeric suffix is part of the column name. AnniPensione92 is a separate cell from
        ''' AnniPensione, with its own null state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensione92() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione92Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' Writes only the AnniPensione92 cell. Keeping it matched with MesiPensione92 is
                ' the caller's job.
                Me(Me.tableDatiCalcolati.AnniPensione92Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Months companion of AnniPensione92. The getter and setter follow the same Short rules as
        ''' the other month columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensione92() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione92Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensione92Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Annida92 and MesiDa92 form another years/months pair, separate from AnniPensione92 and
        ''' MesiPensione92.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property Annida92() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.Annida92Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Annida92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.Annida92Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Months half of the Annida92 pair. Reading it throws on DBNull even when Annida92 holds a
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiDa92() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiDa92Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiDa92' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiDa92Column) = value
            End Set
        End Property

        ''' <summary>
        ''' A single Short month count with no years partner in this class. Reading it throws on
        ''' DBNull like the paired columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiUtiliRateo96() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiUtiliRateo96Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiUtiliRateo96' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiUtiliRateo96Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Years half of the 95 pair, with the same conversion and error wrapping as the other
        ''' Short properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensione95() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione95Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione95' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniPensione95Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Months half of the 95 pair, stored and returned without any normalisation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensione95() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione95Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione95' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensione95Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Years half of the 94 pair. It is independent of the 95 columns, even though the names
        ''' look similar.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensione94() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione94Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione94' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniPensione94Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Months half of the 94 pair. Writing it raises the table's column-change events for
        ''' MesiPensione94 only.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensione94() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione94Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione94' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensione94Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Years half of the 2011 pair. Its message literal ends with an empty string joined by
        ''' &amp;, which leaves the text unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensione2011() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensione2011Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione2011' nella tabella 'DatiCalcolati' è DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniPensione2011Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Months half of the 2011 pair, read as Short. A DBNull cell raises StrongTypingException
        ''' with the column name in the message.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensione2011() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensione2011Column), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione2011' nella tabella 'DatiCalcolati' è DBNull." & _
                            "", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensione2011Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Years counted up to the end of the retributivo period. It is separate from the
        ''' DataFineRetributivo date, and nothing here derives one from the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensioneFineRetributivo() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneFineRetributivoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneFineRetributivo' nella tabella 'DatiCalcolati' è" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniPensioneFineRetributivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Months companion of AnniPensioneFineRetributivo, stored with no carry into years.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensioneFineRetributivo() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneFineRetributivoColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneFineRetributivo' nella tabella 'DatiCalcolati' è" & _
                            " DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensioneFineRetributivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Years paired with MesiPensioneCessazione. It is not computed from DataCessazione;
        ''' callers write it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensioneCessazione() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneCessazioneColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneCessazione' nella tabella 'DatiCalcolati' è DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.AnniPensioneCessazioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Months half of the Cessazione pair. Both halves must be written before both can be read
        ''' without exceptions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensioneCessazione() As Short
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneCessazioneColumn), Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneCessazione' nella tabella 'DatiCalcolati' è DBN" & _
                            "ull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableDatiCalcolati.MesiPensioneCessazioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' This years column is Decimal, not Short, so fractional values such as 12.5 survive a
        ''' write and read. The DBNull rule is the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property AnniPensioneInizioRuolo() As Decimal
            Get
                Try
                    ' CType to Decimal unboxes the stored value. A DBNull cell makes it throw, and
                    ' the error is rewrapped with this column's name.
                    Return CType(Me(Me.tableDatiCalcolati.AnniPensioneInizioRuoloColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensioneInizioRuolo' nella tabella 'DatiCalcolati' è DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableDatiCalcolati.AnniPensioneInizioRuoloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The months partner of AnniPensioneInizioRuolo is a String, not a number. Callers doing
        ''' arithmetic must parse it, and an empty string comes back as a valid value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property MesiPensioneInizioRuolo() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.MesiPensioneInizioRuoloColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensioneInizioRuolo' nella tabella 'DatiCalcolati' è DB" & _
                            "Null.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' Any string is accepted as the column's settings allow. No check here ensures it
                ' holds digits.
                Me(Me.tableDatiCalcolati.MesiPensioneInizioRuoloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Free-text String view of TipoPensione. This class defines no list of allowed values, so
        ''' any string the column accepts is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property TipoPensione() As String
            Get
                Try
                    ' The stored string comes back unchanged. Only DBNull makes this getter throw.
                    Return CType(Me(Me.tableDatiCalcolati.TipoPensioneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'DatiCalcolati' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableDatiCalcolati.TipoPensioneColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String view of TipoCalcoloPensione, with the same DBNull rule and no check on the value
        ''' written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property TipoCalcoloPensione() As String
            Get
                Try
                    Return CType(Me(Me.tableDatiCalcolati.TipoCalcoloPensioneColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'DatiCalcolati' è DBNul" & _
                            "l.", e)
                End Try
            End Get
            Set(ByVal value As String)
                ' A write replaces the previous value in the row's current version. Until
                ' AcceptChanges, the original version still holds the value loaded or last
                ' accepted.
                Me(Me.tableDatiCalcolati.TipoCalcoloPensioneColumn) = value
            End Set
        End Property

    End Class

End Class
