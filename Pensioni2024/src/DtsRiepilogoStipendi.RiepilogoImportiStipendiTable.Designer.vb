Partial Public Class DtsRiepilogoStipendi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RiepilogoImportiStipendiDataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoImportiStipendiRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnTipoMotivazione As Global.System.Data.DataColumn
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnRuolo As Global.System.Data.DataColumn
        
        Private columnAnnoClasseStipendio As Global.System.Data.DataColumn
        
        Private columnClasseFunzione As Global.System.Data.DataColumn
        
        Private columnPosizioneStipendio As Global.System.Data.DataColumn
        
        Private columnMansione As Global.System.Data.DataColumn
        
        Private columnOreFatte As Global.System.Data.DataColumn
        
        Private columnOreContratto As Global.System.Data.DataColumn
        
        Private columnOreInPiu As Global.System.Data.DataColumn
        
        Private columnRapportoOre As Global.System.Data.DataColumn
        
        Private columnOreAggiuntive As Global.System.Data.DataColumn
        
        Private columnStipendio As Global.System.Data.DataColumn
        
        Private columnFunzione As Global.System.Data.DataColumn
        
        Private columnContingenza As Global.System.Data.DataColumn
        
        Private columnImportoFisso As Global.System.Data.DataColumn
        
        Private columnCompensoOreAggiuntive As Global.System.Data.DataColumn
        
        Private columnCompensoOreInPiu As Global.System.Data.DataColumn
        
        Private columnVacanza As Global.System.Data.DataColumn
        
        Private columnAdPersonam As Global.System.Data.DataColumn
        
        Private columnAumento As Global.System.Data.DataColumn
        
        Private columnImportoAggiuntivoPensione As Global.System.Data.DataColumn
        
        Private columnImportoAggiuntivoBuonuscita As Global.System.Data.DataColumn
        
        Private columnVaria As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowChanging As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowChanged As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowDeleting As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendiRowDeleted As RiepilogoImportiStipendiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRiepilogoImportiStipendiRow(ByVal row As RiepilogoImportiStipendiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow(ByVal CodiceDipende As String, ByVal CodiceMotivazione As Short, ByVal TipoMotivazione As String, ByVal DataCorrente As Date, ByVal Ruolo As Boolean, ByVal AnnoClasseStipendio As Short, ByVal ClasseFunzione As Short, ByVal PosizioneStipendio As Short, ByVal Mansione As Short, ByVal OreFatte As Short, ByVal OreContratto As Short, ByVal OreInPiu As Short, ByVal RapportoOre As Single, ByVal OreAggiuntive As Short, ByVal Stipendio As Single, ByVal Funzione As Decimal, ByVal Contingenza As Decimal, ByVal ImportoFisso As Decimal, ByVal CompensoOreAggiuntive As Decimal, ByVal CompensoOreInPiu As Decimal, ByVal Vacanza As Decimal, ByVal AdPersonam As Decimal, ByVal Aumento As Decimal, ByVal ImportoAggiuntivoPensione As Decimal, ByVal ImportoAggiuntivoBuonuscita As Decimal, ByVal Varia As Decimal, ByVal Totale As Single) As RiepilogoImportiStipendiRow
            Dim rowRiepilogoImportiStipendiRow As RiepilogoImportiStipendiRow = CType(Me.NewRow,RiepilogoImportiStipendiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMotivazione, TipoMotivazione, DataCorrente, Ruolo, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, Mansione, OreFatte, OreContratto, OreInPiu, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, Varia, Totale}
            rowRiepilogoImportiStipendiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendiRow)
            Return rowRiepilogoImportiStipendiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendiRow(ByVal CodiceDipende As String, ByVal CodiceMotivazione As Short, ByVal TipoMotivazione As String, ByVal DataCorrente As Date, ByVal Ruolo As Boolean, ByVal AnnoClasseStipendio As Short, ByVal ClasseFunzione As Short, ByVal PosizioneStipendio As Short, ByVal Mansione As Short, ByVal OreFatte As Short, ByVal OreContratto As Short, ByVal RapportoOre As Single, ByVal OreAggiuntive As Short, ByVal Stipendio As Single, ByVal Funzione As Decimal, ByVal Contingenza As Decimal, ByVal ImportoFisso As Decimal, ByVal CompensoOreAggiuntive As Decimal, ByVal CompensoOreInPiu As Decimal, ByVal Vacanza As Decimal, ByVal AdPersonam As Decimal, ByVal Aumento As Decimal, ByVal ImportoAggiuntivoPensione As Decimal, ByVal ImportoAggiuntivoBuonuscita As Decimal, ByVal Varia As Decimal, ByVal Totale As Single) As RiepilogoImportiStipendiRow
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
            Me.columnFunzione = New Global.System.Data.DataColumn("Funzione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunzione)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnImportoFisso = New Global.System.Data.DataColumn("ImportoFisso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoFisso)
            Me.columnCompensoOreAggiuntive = New Global.System.Data.DataColumn("CompensoOreAggiuntive", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoOreAggiuntive)
            Me.columnCompensoOreInPiu = New Global.System.Data.DataColumn("CompensoOreInPiu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoOreInPiu)
            Me.columnVacanza = New Global.System.Data.DataColumn("Vacanza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanza)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnImportoAggiuntivoPensione = New Global.System.Data.DataColumn("ImportoAggiuntivoPensione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoPensione)
            Me.columnImportoAggiuntivoBuonuscita = New Global.System.Data.DataColumn("ImportoAggiuntivoBuonuscita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoBuonuscita)
            Me.columnVaria = New Global.System.Data.DataColumn("Varia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaria)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnRuolo.DefaultValue = CType(true,Boolean)
            Me.columnMansione.Caption = "CodiceMansione"
            Me.columnOreFatte.DefaultValue = CType(0,Short)
            Me.columnOreContratto.DefaultValue = CType(0,Short)
            Me.columnOreInPiu.ReadOnly = true
            Me.columnOreInPiu.DefaultValue = CType(0,Short)
            Me.columnRapportoOre.DefaultValue = CType(1,Single)
            Me.columnOreAggiuntive.DefaultValue = CType(0,Short)
            Me.columnFunzione.DefaultValue = Global.System.Convert.ToDecimal(0)
            Me.columnContingenza.DefaultValue = Global.System.Convert.ToDecimal(0)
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
            Dim ds As DtsRiepilogoStipendi = New DtsRiepilogoStipendi()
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
    
End Class
