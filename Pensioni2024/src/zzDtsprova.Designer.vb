Option Strict Off
Option Explicit On

Partial Public Class zzDtsprova
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RiepilogoImportiStipendi1DataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoImportiStipendi1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendi1Row( _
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
                    ByVal Totale As Single) As RiepilogoImportiStipendi1Row
            Dim rowRiepilogoImportiStipendi1Row As RiepilogoImportiStipendi1Row = CType(Me.NewRow,RiepilogoImportiStipendi1Row)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMotivazione, TipoMotivazione, DataCorrente, Ruolo, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, Mansione, OreFatte, OreContratto, OreInPiu, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, Varia, Totale}
            rowRiepilogoImportiStipendi1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendi1Row)
            Return rowRiepilogoImportiStipendi1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoImportiStipendi1Row( _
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
                    ByVal Totale As Single) As RiepilogoImportiStipendi1Row
            Dim rowRiepilogoImportiStipendi1Row As RiepilogoImportiStipendi1Row = CType(Me.NewRow,RiepilogoImportiStipendi1Row)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceMotivazione, TipoMotivazione, DataCorrente, Ruolo, AnnoClasseStipendio, ClasseFunzione, PosizioneStipendio, Mansione, OreFatte, OreContratto, Nothing, RapportoOre, OreAggiuntive, Stipendio, Funzione, Contingenza, ImportoFisso, CompensoOreAggiuntive, CompensoOreInPiu, Vacanza, AdPersonam, Aumento, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, Varia, Totale}
            rowRiepilogoImportiStipendi1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoImportiStipendi1Row)
            Return rowRiepilogoImportiStipendi1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiepilogoImportiStipendi1DataTable = CType(MyBase.Clone,RiepilogoImportiStipendi1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiepilogoImportiStipendi1DataTable()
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
        Public Function NewRiepilogoImportiStipendi1Row() As RiepilogoImportiStipendi1Row
            Return CType(Me.NewRow,RiepilogoImportiStipendi1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiepilogoImportiStipendi1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiepilogoImportiStipendi1Row)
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
            RaiseEvent RiepilogoImportiStipendi1RowChanged(Me, New RiepilogoImportiStipendi1RowChangeEvent(CType(e.Row,RiepilogoImportiStipendi1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RiepilogoImportiStipendi1RowChanging(Me, New RiepilogoImportiStipendi1RowChangeEvent(CType(e.Row,RiepilogoImportiStipendi1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RiepilogoImportiStipendi1RowDeleted(Me, New RiepilogoImportiStipendi1RowChangeEvent(CType(e.Row,RiepilogoImportiStipendi1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RiepilogoImportiStipendi1RowDeleting(Me, New RiepilogoImportiStipendi1RowChangeEvent(CType(e.Row,RiepilogoImportiStipendi1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRiepilogoImportiStipendi1Row(ByVal row As RiepilogoImportiStipendi1Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As zzDtsprova = New zzDtsprova()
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
            attribute2.FixedValue = "RiepilogoImportiStipendi1DataTable"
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
    Partial Public Class PensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of PensioneRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCalcolo As Global.System.Data.DataColumn
        
        Private columnDataPensione As Global.System.Data.DataColumn
        
        Private columnDataCessazione As Global.System.Data.DataColumn
        
        Private columnDataFineRetributivo As Global.System.Data.DataColumn
        
        Private columnDataInizioContributivo As Global.System.Data.DataColumn
        
        Private columnPossibilitaPensione As Global.System.Data.DataColumn
        
        Private columnTipoCalcolo As Global.System.Data.DataColumn
        
        Private columnTipoPensione As Global.System.Data.DataColumn
        
        Private columnTipoCalcoloPensione As Global.System.Data.DataColumn
        
        Private columnOpzioneTuttoContributivo As Global.System.Data.DataColumn
        
        Private columnAnniPensione As Global.System.Data.DataColumn
        
        Private columnMesiPensione As Global.System.Data.DataColumn
        
        Private columnMesiMancantiPensione As Global.System.Data.DataColumn
        
        Private columnPercentualeQuotaA As Global.System.Data.DataColumn
        
        Private columnPercentualeQuotaB As Global.System.Data.DataColumn
        
        Private columnPercentualeTotale As Global.System.Data.DataColumn
        
        Private columnPercentualeIIS As Global.System.Data.DataColumn
        
        Private columnPercentualeContributivo As Global.System.Data.DataColumn
        
        Private columnPercentualeOrfani As Global.System.Data.DataColumn
        
        Private columnPercentualePrivilegiata As Global.System.Data.DataColumn
        
        Private columnPercentualeLegge95 As Global.System.Data.DataColumn
        
        Private columnPercentualeRiduzione As Global.System.Data.DataColumn
        
        Private columnPercentualeDetrazioni As Global.System.Data.DataColumn
        
        Private columnRapportoOreGiorni As Global.System.Data.DataColumn
        
        Private columnStipendioRiferimentoQuotaA As Global.System.Data.DataColumn
        
        Private columnStipendioRiferimentoQuotaAMensile As Global.System.Data.DataColumn
        
        Private columnStipendioFinaleQuotaA As Global.System.Data.DataColumn
        
        Private columnStipendioFinaleQuotaAMensile As Global.System.Data.DataColumn
        
        Private columnStipendioMedioQuotaB As Global.System.Data.DataColumn
        
        Private columnStipendioMedioQuotaBMensile As Global.System.Data.DataColumn
        
        Private columnStipendioFinaleQuotaB As Global.System.Data.DataColumn
        
        Private columnStipendioFinaleQuotaBMensile As Global.System.Data.DataColumn
        
        Private columnImpIIS As Global.System.Data.DataColumn
        
        Private columnImpPensIIS As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaA As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaAMensile As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaB As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaBMensile As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaB1 As Global.System.Data.DataColumn
        
        Private columnImpTotRetributivo As Global.System.Data.DataColumn
        
        Private columnImpMontanteContributivo As Global.System.Data.DataColumn
        
        Private columnImpMontanteContributivoMensile As Global.System.Data.DataColumn
        
        Private columnImpPensContributivo As Global.System.Data.DataColumn
        
        Private columnImpPensContributivoMensile As Global.System.Data.DataColumn
        
        Private columnImpMedInabContributivo As Global.System.Data.DataColumn
        
        Private columnImpPensioneTotaleLorda As Global.System.Data.DataColumn
        
        Private columnImpMontanteContributivoInabilita As Global.System.Data.DataColumn
        
        Private columnImpBasePensionabile As Global.System.Data.DataColumn
        
        Private columnImpPensionePrivilegiata As Global.System.Data.DataColumn
        
        Private columnImpBasePensionabile80 As Global.System.Data.DataColumn
        
        Private columnImpBasePartTime As Global.System.Data.DataColumn
        
        Private columnImpDetrazPartTime As Global.System.Data.DataColumn
        
        Private columnImpBaseOrfani As Global.System.Data.DataColumn
        
        Private columnImpAggiuntaOrfani As Global.System.Data.DataColumn
        
        Private columnTipoDetrazioni As Global.System.Data.DataColumn
        
        Private columnImpBaseDetrazioni As Global.System.Data.DataColumn
        
        Private columnImpDetrazioni As Global.System.Data.DataColumn
        
        Private columnImpBaseLegge95 As Global.System.Data.DataColumn
        
        Private columnImpDetrazLegge95 As Global.System.Data.DataColumn
        
        Private columnImpPensioneTotaleRidotta As Global.System.Data.DataColumn
        
        Private columnImponibileIrpef As Global.System.Data.DataColumn
        
        Private columnDetLavDip As Global.System.Data.DataColumn
        
        Private columnDetConiuge As Global.System.Data.DataColumn
        
        Private columnDetFigli As Global.System.Data.DataColumn
        
        Private columnDetAltriFam As Global.System.Data.DataColumn
        
        Private columnDeduzBase As Global.System.Data.DataColumn
        
        Private columnDedFam As Global.System.Data.DataColumn
        
        Private columnIrpefSuPens As Global.System.Data.DataColumn
        
        Private columnIrpefRegionale As Global.System.Data.DataColumn
        
        Private columnIrpefLordo As Global.System.Data.DataColumn
        
        Private columnImpPensioneNetta As Global.System.Data.DataColumn
        
        Private columnStipRif92 As Global.System.Data.DataColumn
        
        Private columnPercStip92 As Global.System.Data.DataColumn
        
        Private columnStipFinale92 As Global.System.Data.DataColumn
        
        Private columnStipMedio As Global.System.Data.DataColumn
        
        Private columnPercMedio As Global.System.Data.DataColumn
        
        Private columnStipMedioFinale As Global.System.Data.DataColumn
        
        Private columnPercIIS As Global.System.Data.DataColumn
        
        Private columnPercStipTotale As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Pensione"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property DataCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataCessazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCessazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataFineRetributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataFineRetributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataInizioContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInizioContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PossibilitaPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPossibilitaPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoCalcoloPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcoloPensione
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowChanging As PensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowChanged As PensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowDeleting As PensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowDeleted As PensioneRowChangeEventHandler
        
    End Class
    
End Class
