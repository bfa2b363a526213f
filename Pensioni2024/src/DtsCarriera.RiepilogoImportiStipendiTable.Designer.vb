'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DtsCarriera
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RiepilogoImportiStipendiDataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoImportiStipendiRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowDeleted As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRiepilogoImportiStipendiRow(ByVal row As RiepilogoImportiStipendiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal CodiceMansione As Short,  _
                    ByVal parentTabMotivazione_ArchivioRowByTabMotivazione_Archivio_RiepilogoImportiStipendi As TabMotivazione_ArchivioRow,  _
                    ByVal DataCorrente As Date,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal ClasseFunzione As Short,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal OreContratto As Short,  _
                    ByVal Valuta As String,  _
                    ByVal Stipendio As Single,  _
                    ByVal Funzione As Single,  _
                    ByVal IndennitaFunzione As Decimal,  _
                    ByVal CompensoAggiuntivo As Decimal,  _
                    ByVal ElementoPerequativo As Decimal,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal ImportoFisso As Single,  _
                    ByVal Vacanza As Single,  _
                    ByVal AdPersonam As Single,  _
                    ByVal Aumento As Single,  _
                    ByVal Totale As Decimal,  _
                    ByVal C_NomeMansione As String,  _
                    ByVal C_NomeMotivazione As String) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMansione, Nothing, DataCorrente, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, OreContratto, Valuta, Stipendio, Funzione, IndennitaFunzione, CompensoAggiuntivo, ElementoPerequativo, Contingenza, ImportoFisso, Vacanza, AdPersonam, Aumento, Totale, C_NomeMansione, C_NomeMotivazione}
            If (Not (parentTabMotivazione_ArchivioRowByTabMotivazione_Archivio_RiepilogoImportiStipendi) Is Nothing) Then
                columnValuesArray(2) = parentTabMotivazione_ArchivioRowByTabMotivazione_Archivio_RiepilogoImportiStipendi(0)
            End If
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal CodiceMansione As Short,  _
                    ByVal parentTabMotivazione_ArchivioRowByTabMotivazione_Archivio_RiepilogoImportiStipendi As TabMotivazione_ArchivioRow,  _
                    ByVal DataCorrente As Date,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal ClasseFunzione As Short,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal OreContratto As Short,  _
                    ByVal Valuta As String,  _
                    ByVal Stipendio As Single,  _
                    ByVal Funzione As Single,  _
                    ByVal IndennitaFunzione As Decimal,  _
                    ByVal CompensoAggiuntivo As Decimal,  _
                    ByVal ElementoPerequativo As Decimal,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal ImportoFisso As Single,  _
                    ByVal Vacanza As Single,  _
                    ByVal AdPersonam As Single,  _
                    ByVal Aumento As Single,  _
                    ByVal Totale As Decimal,  _
                    ByVal C_NomeMansione As String) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMansione, Nothing, DataCorrente, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, OreContratto, Valuta, Stipendio, Funzione, IndennitaFunzione, CompensoAggiuntivo, ElementoPerequativo, Contingenza, ImportoFisso, Vacanza, AdPersonam, Aumento, Totale, C_NomeMansione, Nothing}
            If (Not (parentTabMotivazione_ArchivioRowByTabMotivazione_Archivio_RiepilogoImportiStipendi) Is Nothing) Then
                columnValuesArray(2) = parentTabMotivazione_ArchivioRowByTabMotivazione_Archivio_RiepilogoImportiStipendi(0)
            End If
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceDipendeCodiceMotivazioneDataCorrente(ByVal CodiceDipende As String, ByVal CodiceMotivazione As Integer, ByVal DataCorrente As Date) As RiepilogoImportiStipendiRow
            Return CType(Me.Rows.Find(New Object() {CodiceDipende, CodiceMotivazione, DataCorrente}),RiepilogoImportiStipendiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiepilogoImportiStipendiDataTable = CType(MyBase.Clone,RiepilogoImportiStipendiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiepilogoImportiStipendiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnAnnoClasseStipendio = MyBase.Columns("AnnoClasseStipendio")
            Me.columnClasseFunzione = MyBase.Columns("ClasseFunzione")
            Me.columnPosizioneStipendio = MyBase.Columns("PosizioneStipendio")
            Me.columnOreContratto = MyBase.Columns("OreContratto")
            Me.columnValuta = MyBase.Columns("Valuta")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnFunzione = MyBase.Columns("Funzione")
            Me.columnIndennitaFunzione = MyBase.Columns("IndennitaFunzione")
            Me.columnCompensoAggiuntivo = MyBase.Columns("CompensoAggiuntivo")
            Me.columnElementoPerequativo = MyBase.Columns("ElementoPerequativo")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnImportoFisso = MyBase.Columns("ImportoFisso")
            Me.columnVacanza = MyBase.Columns("Vacanza")
            Me.columnAdPersonam = MyBase.Columns("AdPersonam")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnC_NomeMansione = MyBase.Columns("C_NomeMansione")
            Me.columnC_NomeMotivazione = MyBase.Columns("C_NomeMotivazione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnAnnoClasseStipendio = New Global.System.Data.DataColumn("AnnoClasseStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStipendio)
            Me.columnClasseFunzione = New Global.System.Data.DataColumn("ClasseFunzione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseFunzione)
            Me.columnPosizioneStipendio = New Global.System.Data.DataColumn("PosizioneStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneStipendio)
            Me.columnOreContratto = New Global.System.Data.DataColumn("OreContratto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreContratto)
            Me.columnValuta = New Global.System.Data.DataColumn("Valuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnFunzione = New Global.System.Data.DataColumn("Funzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunzione)
            Me.columnIndennitaFunzione = New Global.System.Data.DataColumn("IndennitaFunzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndennitaFunzione)
            Me.columnCompensoAggiuntivo = New Global.System.Data.DataColumn("CompensoAggiuntivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAggiuntivo)
            Me.columnElementoPerequativo = New Global.System.Data.DataColumn("ElementoPerequativo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElementoPerequativo)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnImportoFisso = New Global.System.Data.DataColumn("ImportoFisso", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoFisso)
            Me.columnVacanza = New Global.System.Data.DataColumn("Vacanza", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanza)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnC_NomeMansione = New Global.System.Data.DataColumn("C_NomeMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMansione)
            Me.columnC_NomeMotivazione = New Global.System.Data.DataColumn("C_NomeMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMotivazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnCodiceMotivazione, Me.columnDataCorrente}, true))
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnValuta.DefaultValue = "€"
            Me.columnStipendio.DefaultValue = CType(0,Single)
            Me.columnIndennitaFunzione.Caption = "Indennità Funzione"
            Me.columnElementoPerequativo.DefaultValue = CType(0,Decimal)
            Me.columnC_NomeMansione.Caption = "TipoMotivazione"
            Me.columnC_NomeMotivazione.ReadOnly = true
            Me.columnC_NomeMotivazione.Caption = "TipoMotivazione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRiepilogoImportiStipendiRow() As RiepilogoImportiStipendiRow
            Return CType(Me.NewRow,RiepilogoImportiStipendiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiepilogoImportiStipendiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiepilogoImportiStipendiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.C_NomeMotivazioneColumn.Expression = "Parent(TabMotivazione_Archivio_RiepilogoImportiStipendi).NomeMotivazione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RiepilogoImportiStipendiRowChangedEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowChanged(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RiepilogoImportiStipendiRowChangingEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowChanging(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RiepilogoImportiStipendiRowDeletedEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowDeleted(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RiepilogoImportiStipendiRowDeletingEvent) Is Nothing) Then
                RaiseEvent RiepilogoImportiStipendiRowDeleting(Me, New RiepilogoImportiStipendiRowChangeEvent(CType(e.Row,RiepilogoImportiStipendiRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRiepilogoImportiStipendiRow(ByVal row As RiepilogoImportiStipendiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsCarriera = New DtsCarriera()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "RiepilogoImportiStipendiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DatiCarrieraRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatiCarriera As DatiCarrieraDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatiCarriera = CType(Me.Table,DatiCarrieraDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableDatiCarriera.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableDatiCarriera.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Return CType(Me(Me.tableDatiCarriera.DataCorrenteColumn),Date)
            End Get
            Set
                Me(Me.tableDatiCarriera.DataCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMotivazione() As Integer
            Get
                Return CType(Me(Me.tableDatiCarriera.CodiceMotivazioneColumn),Integer)
            End Get
            Set
                Me(Me.tableDatiCarriera.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MansioneStipendio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.MansioneStipendioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MansioneStipendio' nella tabella 'DatiCarriera' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.MansioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MansioneFunzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.MansioneFunzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MansioneFunzione' nella tabella 'DatiCarriera' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.MansioneFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NomeClasseStip() As String
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.NomeClasseStipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NomeClasseStip' nella tabella 'DatiCarriera' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.NomeClasseStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoClasseStip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.AnnoClasseStipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStip' nella tabella 'DatiCarriera' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.AnnoClasseStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ScattoStip() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.ScattoStipColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ScattoStip' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.ScattoStipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LivelloStipendio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.LivelloStipendioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloStipendio' nella tabella 'DatiCarriera' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.LivelloStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LivelloFunzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.LivelloFunzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloFunzione' nella tabella 'DatiCarriera' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.LivelloFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniTotali() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDatiCarriera.AnniTotaliColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniTotali' nella tabella 'DatiCarriera' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDatiCarriera.AnniTotaliColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
