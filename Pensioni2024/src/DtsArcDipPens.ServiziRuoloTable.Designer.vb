Partial Public Class DtsArcDipPens
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ServiziRuoloDataTable
        Inherits Global.System.Data.TypedTableBase(Of ServiziRuoloRow)
        
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        Private columnDataInizio As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnCodiceMansione As Global.System.Data.DataColumn
        
        Private columnAnnoClasseStipendio As Global.System.Data.DataColumn
        
        Private columnNomeClasseStipendio As Global.System.Data.DataColumn
        
        Private columnPosizioneStipendio As Global.System.Data.DataColumn
        
        Private columnOrarioSvolto As Global.System.Data.DataColumn
        
        Private columnOreAggiuntive As Global.System.Data.DataColumn
        
        Private columnAnniGiuriEconom As Global.System.Data.DataColumn
        
        Private columnMesiGiuriEconom As Global.System.Data.DataColumn
        
        Private columnAnniSoloEconom As Global.System.Data.DataColumn
        
        Private columnMesiSoloEconom As Global.System.Data.DataColumn
        
        Private columnImportoAdPersonam As Global.System.Data.DataColumn
        
        Private columnImportoAggiuntivoPensione As Global.System.Data.DataColumn
        
        Private columnImportoAggiuntivoBuonuscita As Global.System.Data.DataColumn
        
        Private columnCodiceTipoImporto As Global.System.Data.DataColumn
        
        Private columnNomeMansione As Global.System.Data.DataColumn
        
        Private columnOreMansione As Global.System.Data.DataColumn
        
        Private columnC_NomeMotivazione As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ServiziRuoloRowDeleting As ServiziRuoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ServiziRuoloRowDeleted As ServiziRuoloRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddServiziRuoloRow(ByVal row As ServiziRuoloRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddServiziRuoloRow(ByVal parentAnagrafeRowByAnagrafeServiziRuolo As AnagrafeRow,  _
                    ByVal DataInizio As Date,  _
                    ByVal parentTabMotivazioneRowByTabMotivazione_ServiziRuolo As TabMotivazioneRow,  _
                    ByVal parentTabMansioneRowByTabMansione_ServiziRuolo As TabMansioneRow,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal NomeClasseStipendio As String,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal OrarioSvolto As Integer,  _
                    ByVal OreAggiuntive As Short,  _
                    ByVal AnniGiuriEconom As Short,  _
                    ByVal MesiGiuriEconom As Short,  _
                    ByVal AnniSoloEconom As Short,  _
                    ByVal MesiSoloEconom As Short,  _
                    ByVal ImportoAdPersonam As Decimal,  _
                    ByVal ImportoAggiuntivoPensione As Decimal,  _
                    ByVal ImportoAggiuntivoBuonuscita As Decimal,  _
                    ByVal CodiceTipoImporto As Integer,  _
                    ByVal NomeMansione As String,  _
                    ByVal OreMansione As Short,  _
                    ByVal C_NomeMotivazione As String) As ServiziRuoloRow
            Dim rowServiziRuoloRow As ServiziRuoloRow = CType(Me.NewRow,ServiziRuoloRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DataInizio, Nothing, Nothing, AnnoClasseStipendio, NomeClasseStipendio, PosizioneStipendio, OrarioSvolto, OreAggiuntive, AnniGiuriEconom, MesiGiuriEconom, AnniSoloEconom, MesiSoloEconom, ImportoAdPersonam, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, CodiceTipoImporto, NomeMansione, OreMansione, C_NomeMotivazione}
            If (Not (parentAnagrafeRowByAnagrafeServiziRuolo) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByAnagrafeServiziRuolo(0)
            End If
            If (Not (parentTabMotivazioneRowByTabMotivazione_ServiziRuolo) Is Nothing) Then
                columnValuesArray(2) = parentTabMotivazioneRowByTabMotivazione_ServiziRuolo(0)
            End If
            If (Not (parentTabMansioneRowByTabMansione_ServiziRuolo) Is Nothing) Then
                columnValuesArray(3) = parentTabMansioneRowByTabMansione_ServiziRuolo(0)
            End If
            rowServiziRuoloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowServiziRuoloRow)
            Return rowServiziRuoloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddServiziRuoloRow(ByVal parentAnagrafeRowByAnagrafeServiziRuolo As AnagrafeRow,  _
                    ByVal DataInizio As Date,  _
                    ByVal parentTabMotivazioneRowByTabMotivazione_ServiziRuolo As TabMotivazioneRow,  _
                    ByVal parentTabMansioneRowByTabMansione_ServiziRuolo As TabMansioneRow,  _
                    ByVal AnnoClasseStipendio As Short,  _
                    ByVal NomeClasseStipendio As String,  _
                    ByVal PosizioneStipendio As Short,  _
                    ByVal OrarioSvolto As Integer,  _
                    ByVal OreAggiuntive As Short,  _
                    ByVal AnniGiuriEconom As Short,  _
                    ByVal MesiGiuriEconom As Short,  _
                    ByVal AnniSoloEconom As Short,  _
                    ByVal MesiSoloEconom As Short,  _
                    ByVal ImportoAdPersonam As Decimal,  _
                    ByVal ImportoAggiuntivoPensione As Decimal,  _
                    ByVal ImportoAggiuntivoBuonuscita As Decimal,  _
                    ByVal CodiceTipoImporto As Integer) As ServiziRuoloRow
            Dim rowServiziRuoloRow As ServiziRuoloRow = CType(Me.NewRow,ServiziRuoloRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, DataInizio, Nothing, Nothing, AnnoClasseStipendio, NomeClasseStipendio, PosizioneStipendio, OrarioSvolto, OreAggiuntive, AnniGiuriEconom, MesiGiuriEconom, AnniSoloEconom, MesiSoloEconom, ImportoAdPersonam, ImportoAggiuntivoPensione, ImportoAggiuntivoBuonuscita, CodiceTipoImporto, Nothing, Nothing, Nothing}
            If (Not (parentAnagrafeRowByAnagrafeServiziRuolo) Is Nothing) Then
                columnValuesArray(0) = parentAnagrafeRowByAnagrafeServiziRuolo(0)
            End If
            If (Not (parentTabMotivazioneRowByTabMotivazione_ServiziRuolo) Is Nothing) Then
                columnValuesArray(2) = parentTabMotivazioneRowByTabMotivazione_ServiziRuolo(0)
            End If
            If (Not (parentTabMansioneRowByTabMansione_ServiziRuolo) Is Nothing) Then
                columnValuesArray(3) = parentTabMansioneRowByTabMansione_ServiziRuolo(0)
            End If
            rowServiziRuoloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowServiziRuoloRow)
            Return rowServiziRuoloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceLavoratoreDataInizio(ByVal CodiceLavoratore As String, ByVal DataInizio As Date) As ServiziRuoloRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, DataInizio}),ServiziRuoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ServiziRuoloDataTable = CType(MyBase.Clone,ServiziRuoloDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ServiziRuoloDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnDataInizio = MyBase.Columns("DataInizio")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnAnnoClasseStipendio = MyBase.Columns("AnnoClasseStipendio")
            Me.columnNomeClasseStipendio = MyBase.Columns("NomeClasseStipendio")
            Me.columnPosizioneStipendio = MyBase.Columns("PosizioneStipendio")
            Me.columnOrarioSvolto = MyBase.Columns("OrarioSvolto")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnAnniGiuriEconom = MyBase.Columns("AnniGiuriEconom")
            Me.columnMesiGiuriEconom = MyBase.Columns("MesiGiuriEconom")
            Me.columnAnniSoloEconom = MyBase.Columns("AnniSoloEconom")
            Me.columnMesiSoloEconom = MyBase.Columns("MesiSoloEconom")
            Me.columnImportoAdPersonam = MyBase.Columns("ImportoAdPersonam")
            Me.columnImportoAggiuntivoPensione = MyBase.Columns("ImportoAggiuntivoPensione")
            Me.columnImportoAggiuntivoBuonuscita = MyBase.Columns("ImportoAggiuntivoBuonuscita")
            Me.columnCodiceTipoImporto = MyBase.Columns("CodiceTipoImporto")
            Me.columnNomeMansione = MyBase.Columns("NomeMansione")
            Me.columnOreMansione = MyBase.Columns("OreMansione")
            Me.columnC_NomeMotivazione = MyBase.Columns("C_NomeMotivazione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnDataInizio = New Global.System.Data.DataColumn("DataInizio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizio)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnAnnoClasseStipendio = New Global.System.Data.DataColumn("AnnoClasseStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStipendio)
            Me.columnNomeClasseStipendio = New Global.System.Data.DataColumn("NomeClasseStipendio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseStipendio)
            Me.columnPosizioneStipendio = New Global.System.Data.DataColumn("PosizioneStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosizioneStipendio)
            Me.columnOrarioSvolto = New Global.System.Data.DataColumn("OrarioSvolto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioSvolto)
            Me.columnOreAggiuntive = New Global.System.Data.DataColumn("OreAggiuntive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiuntive)
            Me.columnAnniGiuriEconom = New Global.System.Data.DataColumn("AnniGiuriEconom", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniGiuriEconom)
            Me.columnMesiGiuriEconom = New Global.System.Data.DataColumn("MesiGiuriEconom", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiGiuriEconom)
            Me.columnAnniSoloEconom = New Global.System.Data.DataColumn("AnniSoloEconom", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniSoloEconom)
            Me.columnMesiSoloEconom = New Global.System.Data.DataColumn("MesiSoloEconom", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiSoloEconom)
            Me.columnImportoAdPersonam = New Global.System.Data.DataColumn("ImportoAdPersonam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAdPersonam)
            Me.columnImportoAggiuntivoPensione = New Global.System.Data.DataColumn("ImportoAggiuntivoPensione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoPensione)
            Me.columnImportoAggiuntivoBuonuscita = New Global.System.Data.DataColumn("ImportoAggiuntivoBuonuscita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoBuonuscita)
            Me.columnCodiceTipoImporto = New Global.System.Data.DataColumn("CodiceTipoImporto", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipoImporto)
            Me.columnNomeMansione = New Global.System.Data.DataColumn("NomeMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMansione)
            Me.columnOreMansione = New Global.System.Data.DataColumn("OreMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreMansione)
            Me.columnC_NomeMotivazione = New Global.System.Data.DataColumn("C_NomeMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMotivazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnDataInizio}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnDataInizio.AllowDBNull = false
            Me.columnAnnoClasseStipendio.DefaultValue = CType(0,Short)
            Me.columnNomeClasseStipendio.DefaultValue = CType("'NN'",String)
            Me.columnNomeClasseStipendio.MaxLength = 20
            Me.columnOrarioSvolto.DefaultValue = CType(0,Integer)
            Me.columnOreAggiuntive.DefaultValue = CType(0,Short)
            Me.columnAnniGiuriEconom.DefaultValue = CType(0,Short)
            Me.columnMesiGiuriEconom.DefaultValue = CType(0,Short)
            Me.columnAnniSoloEconom.DefaultValue = CType(0,Short)
            Me.columnImportoAdPersonam.DefaultValue = CType(0,Decimal)
            Me.columnImportoAggiuntivoPensione.DefaultValue = CType(0,Decimal)
            Me.columnImportoAggiuntivoBuonuscita.DefaultValue = CType(0,Decimal)
            Me.columnNomeMansione.ReadOnly = true
            Me.columnOreMansione.ReadOnly = true
            Me.columnC_NomeMotivazione.ReadOnly = true
            Me.columnC_NomeMotivazione.Caption = "NomeMansione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewServiziRuoloRow() As ServiziRuoloRow
            Return CType(Me.NewRow,ServiziRuoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ServiziRuoloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ServiziRuoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.NomeMansioneColumn.Expression = "Parent(TabMansione_ServiziRuolo).NomeMansione"
            Me.OreMansioneColumn.Expression = "Parent(TabMansione_ServiziRuolo).OreMansione"
            Me.C_NomeMotivazioneColumn.Expression = "Parent(TabMotivazione_ServiziRuolo).NomeMotivazione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ServiziRuoloRowChanged(Me, New ServiziRuoloRowChangeEvent(CType(e.Row,ServiziRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ServiziRuoloRowChanging(Me, New ServiziRuoloRowChangeEvent(CType(e.Row,ServiziRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ServiziRuoloRowDeleted(Me, New ServiziRuoloRowChangeEvent(CType(e.Row,ServiziRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ServiziRuoloRowDeleting(Me, New ServiziRuoloRowChangeEvent(CType(e.Row,ServiziRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveServiziRuoloRow(ByVal row As ServiziRuoloRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArcDipPens = New DtsArcDipPens()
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
            attribute2.FixedValue = "ServiziRuoloDataTable"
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
    Partial Public Class DatiMesiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiMesiRow)
        
        Private columnNumeroMese As Global.System.Data.DataColumn
        
        Private columnNomeMese As Global.System.Data.DataColumn
        
        Private columnTipoCalcolo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiMesi"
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
        Public ReadOnly Property NumeroMeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomeMeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeMese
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiMesiRow
            Get
                Return CType(Me.Rows(index),DatiMesiRow)
            End Get
        End Property
        
    End Class
    
End Class
