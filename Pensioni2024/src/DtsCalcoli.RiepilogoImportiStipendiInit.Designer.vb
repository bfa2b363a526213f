Partial Public Class DtsCalcoli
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
                    ByVal CodiceMotivazione As Short,  _
                    ByVal TipoMotivazione As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal Ruolo As Boolean,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal ClasseFunzione As Short,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal Mansione As Short,  _
                    ByVal OreFatte As Short,  _
                    ByVal OreContratto As Short,  _
                    ByVal OreInPiu As Short,  _
                    ByVal RapportoOre As Single,  _
                    ByVal OreAggiuntive As Short,  _
                    ByVal Stipendio As Single,  _
                    ByVal Funzione As Single,  _
                    ByVal Contingenza As Single,  _
                    ByVal ImportoFisso As Single,  _
                    ByVal CompensoOreAggiuntive As Decimal,  _
                    ByVal CompensoOreInPiu As Decimal,  _
                    ByVal Vacanza As Single,  _
                    ByVal AdPersonam As Single,  _
                    ByVal Aumento As Single,  _
                    ByVal ImportoAggiuntivoPensione As Single,  _
                    ByVal ImportoAggiuntivoBuonuscita As Single,  _
                    ByVal Varia As Single,  _
                    ByVal Totale As Single) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMotivazione, TipoMotivazione, DataCorrente, Ruolo, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, Mansione, OreFatte, OreContratto, OreInPiu, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, Varia, Totale}
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow( _
                    CodiceDipende As String,  _
                    CodiceMotivazione As Short,  _
                    TipoMotivazione As String,  _
                    DataCorrente As Date,  _
                    Ruolo As Boolean,  _
                    AnnoClasseStipendio As Short,  _
                    ClasseFunzione As Short,  _
                    PosizioneStipendio As Short,  _
                    Mansione As Short,  _
                    OreFatte As Short,  _
                    OreContratto As Short,  _
                    RapportoOre As Single,  _
                    OreAggiuntive As Short,  _
                    Stipendio As Single,  _
                    Funzione As Single,  _
                    Contingenza As Single,  _
                    ImportoFisso As Single,  _
                    CompensoOreAggiuntive As Decimal,  _
                    CompensoOreInPiu As Decimal,  _
                    Vacanza As Single,  _
                    AdPersonam As Single,  _
                    Aumento As Single,  _
                    ImportoAggiuntivoPensione As Single,  _
                    ImportoAggiuntivoBuonuscita As Single,  _
                    Varia As Single,  _
                    Totale As Single) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMotivazione, TipoMotivazione, DataCorrente, Ruolo, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, Mansione, OreFatte, OreContratto, Nothing, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, Varia, Totale}
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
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
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnTipoMotivazione = MyBase.Columns("TipoMotivazione")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnRuolo = MyBase.Columns("Ruolo")
            Me.columnAnnoClasseStipendio = MyBase.Columns("AnnoClasseStipendio")
            Me.columnClasseFunzione = MyBase.Columns("ClasseFunzione")
            Me.columnPosizioneStipendio = MyBase.Columns("PosizioneStipendio")
            Me.columnMansione = MyBase.Columns("Mansione")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnOreContratto = MyBase.Columns("OreContratto")
            Me.columnOreInPiu = MyBase.Columns("OreInPiu")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnFunzione = MyBase.Columns("Funzione")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnImportoFisso = MyBase.Columns("ImportoFisso")
            Me.columnCompensoOreAggiuntive = MyBase.Columns("CompensoOreAggiuntive")
            Me.columnCompensoOreInPiu = MyBase.Columns("CompensoOreInPiu")
            Me.columnVacanza = MyBase.Columns("Vacanza")
            Me.columnAdPersonam = MyBase.Columns("AdPersonam")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnImportoAggiuntivoPensione = MyBase.Columns("ImportoAggiuntivoPensione")
            Me.columnImportoAggiuntivoBuonuscita = MyBase.Columns("ImportoAggiuntivoBuonuscita")
            Me.columnVaria = MyBase.Columns("Varia")
            Me.columnTotale = MyBase.Columns("Totale")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnTipoMotivazione = New Global.System.Data.DataColumn("TipoMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMotivazione)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnRuolo = New Global.System.Data.DataColumn("Ruolo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuolo)
            Me.columnAnnoClasseStipendio = New Global.System.Data.DataColumn("AnnoClasseStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStipendio)
            Me.columnClasseFunzione = New Global.System.Data.DataColumn("ClasseFunzione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseFunzione)
            Me.columnPosizioneStipendio = New Global.System.Data.DataColumn("PosizioneStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneStipendio)
            Me.columnMansione = New Global.System.Data.DataColumn("Mansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansione)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnOreContratto = New Global.System.Data.DataColumn("OreContratto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreContratto)
            Me.columnOreInPiu = New Global.System.Data.DataColumn("OreInPiu", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreInPiu)
            Me.columnRapportoOre = New Global.System.Data.DataColumn("RapportoOre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOre)
            Me.columnOreAggiuntive = New Global.System.Data.DataColumn("OreAggiuntive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiuntive)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnFunzione = New Global.System.Data.DataColumn("Funzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunzione)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnImportoFisso = New Global.System.Data.DataColumn("ImportoFisso", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoFisso)
            Me.columnCompensoOreAggiuntive = New Global.System.Data.DataColumn("CompensoOreAggiuntive", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoOreAggiuntive)
            Me.columnCompensoOreInPiu = New Global.System.Data.DataColumn("CompensoOreInPiu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoOreInPiu)
            Me.columnVacanza = New Global.System.Data.DataColumn("Vacanza", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanza)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnImportoAggiuntivoPensione = New Global.System.Data.DataColumn("ImportoAggiuntivoPensione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoPensione)
            Me.columnImportoAggiuntivoBuonuscita = New Global.System.Data.DataColumn("ImportoAggiuntivoBuonuscita", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoBuonuscita)
            Me.columnVaria = New Global.System.Data.DataColumn("Varia", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaria)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnRuolo.DefaultValue = CType(true,Boolean)
            Me.columnMansione.Caption = "CodiceMansione"
            Me.columnOreInPiu.ReadOnly = true
            Me.columnRapportoOre.DefaultValue = CType(1!,Single)
            Me.columnStipendio.DefaultValue = CType(0!,Single)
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
            Me.OreInPiuColumn.Expression = "   isNUll(Orefatte,0)-isNUll(Orecontratto,0) "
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
            Dim ds As DtsCalcoli = New DtsCalcoli()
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StipendiMensiliTFRDataTable
        Inherits Global.System.Data.TypedTableBase(Of StipendiMensiliTFRRow)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnMese As Global.System.Data.DataColumn
        
        Private columnStipendio As Global.System.Data.DataColumn
        
        Private columnContingenza As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        Private columnImponibile As Global.System.Data.DataColumn
        
        Private columnContingeDetratta As Global.System.Data.DataColumn
        
        Private columnStipendioNetto As Global.System.Data.DataColumn
        
        Private columnTfrBase As Global.System.Data.DataColumn
        
        Private columnAliquotaIIS As Global.System.Data.DataColumn
        
        Private columnAliquotaStipendio As Global.System.Data.DataColumn
        
        Private columnTfrLordo As Global.System.Data.DataColumn
        
        Private columnRivalsa As Global.System.Data.DataColumn
        
        Private columnTfrNetto As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StipendiMensiliTFR"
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
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContingenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContingenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContingeDetrattaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContingeDetratta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioNetto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TfrBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTfrBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AliquotaIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AliquotaStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TfrLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTfrLordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RivalsaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRivalsa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TfrNettoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTfrNetto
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StipendiMensiliTFRRow
            Get
                Return CType(Me.Rows(index),StipendiMensiliTFRRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendiMensiliTFRRowChanging As StipendiMensiliTFRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendiMensiliTFRRowChanged As StipendiMensiliTFRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendiMensiliTFRRowDeleting As StipendiMensiliTFRRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendiMensiliTFRRowDeleted As StipendiMensiliTFRRowChangeEventHandler
        
    End Class
    
End Class
