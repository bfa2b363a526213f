Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImportiStipendiMensiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiStipendiMensiliRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnMese = MyBase.Columns("Mese")
            Me.columnRuolo = MyBase.Columns("Ruolo")
            Me.columnOrarioMansione = MyBase.Columns("OrarioMansione")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnAggiuntivi = MyBase.Columns("Aggiuntivi")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.column18Stipendio = MyBase.Columns("18Stipendio")
            Me.columnMaggiore = MyBase.Columns("Maggiore")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnStipendioEffettivo = MyBase.Columns("StipendioEffettivo")
            Me.columnContingenzaEffettiva = MyBase.Columns("ContingenzaEffettiva")
            Me.columnCompensiAggiuntiviEffettivi = MyBase.Columns("CompensiAggiuntiviEffettivi")
            Me.columnTotaleEffettivo = MyBase.Columns("TotaleEffettivo")
            Me.column18StipendioEffettivo = MyBase.Columns("18StipendioEffettivo")
            Me.columnMaggioreEffettivo = MyBase.Columns("MaggioreEffettivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnMese = New Global.System.Data.DataColumn("Mese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMese)
            Me.columnRuolo = New Global.System.Data.DataColumn("Ruolo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuolo)
            Me.columnOrarioMansione = New Global.System.Data.DataColumn("OrarioMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioMansione)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnAggiuntivi = New Global.System.Data.DataColumn("Aggiuntivi", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAggiuntivi)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.column18Stipendio = New Global.System.Data.DataColumn("18Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column18Stipendio.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18Stipendio")
            Me.column18Stipendio.ExtendedProperties.Add("Generator_UserColumnName", "18Stipendio")
            MyBase.Columns.Add(Me.column18Stipendio)
            Me.columnMaggiore = New Global.System.Data.DataColumn("Maggiore", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaggiore)
            Me.columnRapportoOre = New Global.System.Data.DataColumn("RapportoOre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOre)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnStipendioEffettivo = New Global.System.Data.DataColumn("StipendioEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioEffettivo)
            Me.columnContingenzaEffettiva = New Global.System.Data.DataColumn("ContingenzaEffettiva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenzaEffettiva)
            Me.columnCompensiAggiuntiviEffettivi = New Global.System.Data.DataColumn("CompensiAggiuntiviEffettivi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAggiuntiviEffettivi)
            Me.columnTotaleEffettivo = New Global.System.Data.DataColumn("TotaleEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleEffettivo)
            Me.column18StipendioEffettivo = New Global.System.Data.DataColumn("18StipendioEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column18StipendioEffettivo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18StipendioEffettivo")
            Me.column18StipendioEffettivo.ExtendedProperties.Add("Generator_UserColumnName", "18StipendioEffettivo")
            MyBase.Columns.Add(Me.column18StipendioEffettivo)
            Me.columnMaggioreEffettivo = New Global.System.Data.DataColumn("MaggioreEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaggioreEffettivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ImportiStipendiMensiliKey1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnAnno, Me.columnMese}, true))
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnAnno.AllowDBNull = false
            Me.columnAnno.Caption = "CodiceMotivazione"
            Me.columnMese.AllowDBNull = false
            Me.columnMese.Caption = "TipoMotivazione"
            Me.columnRuolo.ReadOnly = true
            Me.columnRuolo.DefaultValue = CType(true,Boolean)
            Me.columnStipendio.AllowDBNull = false
            Me.columnContingenza.ReadOnly = true
            Me.columnContingenza.DefaultValue = CType(0,Decimal)
            Me.columnAggiuntivi.DefaultValue = CType(0,Single)
            Me.columnTotale.ReadOnly = true
            Me.column18Stipendio.ReadOnly = true
            Me.column18Stipendio.DefaultValue = CType(0,Decimal)
            Me.columnMaggiore.ReadOnly = true
            Me.columnMaggiore.DefaultValue = CType(0,Decimal)
            Me.columnRapportoOre.DefaultValue = CType(1,Single)
            Me.columnStipendioBase.AllowDBNull = false
            Me.columnStipendioBase.Caption = "Stipendio"
            Me.columnStipendioEffettivo.ReadOnly = true
            Me.columnContingenzaEffettiva.ReadOnly = true
            Me.columnContingenzaEffettiva.DefaultValue = CType(0,Decimal)
            Me.columnCompensiAggiuntiviEffettivi.ReadOnly = true
            Me.columnTotaleEffettivo.ReadOnly = true
            Me.column18StipendioEffettivo.ReadOnly = true
            Me.column18StipendioEffettivo.DefaultValue = CType(0,Decimal)
            Me.columnMaggioreEffettivo.ReadOnly = true
            Me.columnMaggioreEffettivo.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewImportiStipendiMensiliRow() As ImportiStipendiMensiliRow
            Return CType(Me.NewRow,ImportiStipendiMensiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportiStipendiMensiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportiStipendiMensiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleColumn.Expression = "Stipendio+isnull(Contingenza,0)"
            Me._18StipendioColumn.Expression = "(Stipendio*18/100)"
            Me.MaggioreColumn.Expression = "IIF( isNUll([18Stipendio],0)>  isNUll(Aggiuntivi,0),[18Stipendio], isNUll(Aggiunt"& _ 
                "ivi,0))"
            Me.StipendioEffettivoColumn.Expression = "StipendioBase*RapportoOre"
            Me.CompensiAggiuntiviEffettiviColumn.Expression = "Aggiuntivi*RapportoOre"
            Me.TotaleEffettivoColumn.Expression = "Totale*Rapportoore"
            Me._18StipendioEffettivoColumn.Expression = "StipendioEffettivo*18/100"
            Me.MaggioreEffettivoColumn.Expression = "IIF( isNUll([18StipendioEffettivo],0)>  isNUll(CompensiAggiuntiviEffettivi,0),[18S"& _ 
                "tipendioEffettivo], isNUll(CompensiAggiuntiviEffettivi,0))"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImportiStipendiMensiliRowChangedEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowChanged(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImportiStipendiMensiliRowChangingEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowChanging(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImportiStipendiMensiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowDeleted(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImportiStipendiMensiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowDeleting(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveImportiStipendiMensiliRow(ByVal row As ImportiStipendiMensiliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DtsCalcoli = New DtsCalcoli
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ImportiStipendiMensiliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Date_CalcolateDataTable
        Inherits Global.System.Data.TypedTableBase(Of Date_CalcolateRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCalcoloTFS As Global.System.Data.DataColumn
        
        Private columnDataCalcoloTFR As Global.System.Data.DataColumn
        
        Private columnDataInizioTFR As Global.System.Data.DataColumn
        
        Private columnSpiega_TFR_TFS As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Date_Calcolate"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodiceDipendeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceDipende
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataCalcoloTFSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCalcoloTFS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataCalcoloTFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCalcoloTFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataInizioTFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioTFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Spiega_TFR_TFSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpiega_TFR_TFS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Date_CalcolateRow
            Get
                Return CType(Me.Rows(index),Date_CalcolateRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Date_CalcolateRowChanging As Date_CalcolateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Date_CalcolateRowChanged As Date_CalcolateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Date_CalcolateRowDeleting As Date_CalcolateRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Date_CalcolateRowDeleted As Date_CalcolateRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDate_CalcolateRow(ByVal row As Date_CalcolateRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDate_CalcolateRow(ByVal CodiceDipende As String, ByVal DataCalcoloTFS As Date, ByVal DataCalcoloTFR As Date, ByVal DataInizioTFR As Date, ByVal Spiega_TFR_TFS As String) As Date_CalcolateRow
            Dim rowDate_CalcolateRow As Date_CalcolateRow = CType(Me.NewRow,Date_CalcolateRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCalcoloTFS, DataCalcoloTFR, DataInizioTFR, Spiega_TFR_TFS}
            rowDate_CalcolateRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDate_CalcolateRow)
            Return rowDate_CalcolateRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Date_CalcolateDataTable = CType(MyBase.Clone,Date_CalcolateDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Date_CalcolateDataTable
        End Function
        
    End Class
    
End Class
