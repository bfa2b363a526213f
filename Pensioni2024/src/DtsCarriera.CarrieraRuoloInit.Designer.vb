Partial Public Class DtsCarriera
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CarrieraRuoloDataTable
        Inherits Global.System.Data.TypedTableBase(Of CarrieraRuoloRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnAnnoScolastico As Global.System.Data.DataColumn
        
        Private columnMotivazione As Global.System.Data.DataColumn
        
        Private columnMansione As Global.System.Data.DataColumn
        
        Private columnMansioneStipendio As Global.System.Data.DataColumn
        
        Private columnNomeClasseStip As Global.System.Data.DataColumn
        
        Private columnAnnoClasseStip As Global.System.Data.DataColumn
        
        Private columnScattoStip As Global.System.Data.DataColumn
        
        Private columnLivelloStipendio As Global.System.Data.DataColumn
        
        Private columnLivelloFunzione As Global.System.Data.DataColumn
        
        Private columnAnniTotali As Global.System.Data.DataColumn
        
        Private columnMesiTotali As Global.System.Data.DataColumn
        
        Private columnGiorniTotali As Global.System.Data.DataColumn
        
        Private columnAnniEconomici As Global.System.Data.DataColumn
        
        Private columnMesiEconomici As Global.System.Data.DataColumn
        
        Private columnGiorniEconomici As Global.System.Data.DataColumn
        
        Private columnAnniGiuridici As Global.System.Data.DataColumn
        
        Private columnMesiGiuridici As Global.System.Data.DataColumn
        
        Private columnGiorniGiuridici As Global.System.Data.DataColumn
        
        Private columnOreFatte As Global.System.Data.DataColumn
        
        Private columnOreMansione As Global.System.Data.DataColumn
        
        Private columnOreAggiuntive As Global.System.Data.DataColumn
        
        Private columnAdPersonam As Global.System.Data.DataColumn
        
        Private columnC_NomeMotivazione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnAnnoScolastico = MyBase.Columns("AnnoScolastico")
            Me.columnMotivazione = MyBase.Columns("Motivazione")
            Me.columnMansione = MyBase.Columns("Mansione")
            Me.columnMansioneStipendio = MyBase.Columns("MansioneStipendio")
            Me.columnNomeClasseStip = MyBase.Columns("NomeClasseStip")
            Me.columnAnnoClasseStip = MyBase.Columns("AnnoClasseStip")
            Me.columnScattoStip = MyBase.Columns("ScattoStip")
            Me.columnLivelloStipendio = MyBase.Columns("LivelloStipendio")
            Me.columnLivelloFunzione = MyBase.Columns("LivelloFunzione")
            Me.columnAnniTotali = MyBase.Columns("AnniTotali")
            Me.columnMesiTotali = MyBase.Columns("MesiTotali")
            Me.columnGiorniTotali = MyBase.Columns("GiorniTotali")
            Me.columnAnniEconomici = MyBase.Columns("AnniEconomici")
            Me.columnMesiEconomici = MyBase.Columns("MesiEconomici")
            Me.columnGiorniEconomici = MyBase.Columns("GiorniEconomici")
            Me.columnAnniGiuridici = MyBase.Columns("AnniGiuridici")
            Me.columnMesiGiuridici = MyBase.Columns("MesiGiuridici")
            Me.columnGiorniGiuridici = MyBase.Columns("GiorniGiuridici")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnOreMansione = MyBase.Columns("OreMansione")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnAdPersonam = MyBase.Columns("AdPersonam")
            Me.columnC_NomeMotivazione = MyBase.Columns("C_NomeMotivazione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnAnnoScolastico = New Global.System.Data.DataColumn("AnnoScolastico", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoScolastico)
            Me.columnMotivazione = New Global.System.Data.DataColumn("Motivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivazione)
            Me.columnMansione = New Global.System.Data.DataColumn("Mansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansione)
            Me.columnMansioneStipendio = New Global.System.Data.DataColumn("MansioneStipendio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansioneStipendio)
            Me.columnNomeClasseStip = New Global.System.Data.DataColumn("NomeClasseStip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseStip)
            Me.columnAnnoClasseStip = New Global.System.Data.DataColumn("AnnoClasseStip", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStip)
            Me.columnScattoStip = New Global.System.Data.DataColumn("ScattoStip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScattoStip)
            Me.columnLivelloStipendio = New Global.System.Data.DataColumn("LivelloStipendio", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloStipendio)
            Me.columnLivelloFunzione = New Global.System.Data.DataColumn("LivelloFunzione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloFunzione)
            Me.columnAnniTotali = New Global.System.Data.DataColumn("AnniTotali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotali)
            Me.columnMesiTotali = New Global.System.Data.DataColumn("MesiTotali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotali)
            Me.columnGiorniTotali = New Global.System.Data.DataColumn("GiorniTotali", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniTotali)
            Me.columnAnniEconomici = New Global.System.Data.DataColumn("AnniEconomici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniEconomici)
            Me.columnMesiEconomici = New Global.System.Data.DataColumn("MesiEconomici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiEconomici)
            Me.columnGiorniEconomici = New Global.System.Data.DataColumn("GiorniEconomici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniEconomici)
            Me.columnAnniGiuridici = New Global.System.Data.DataColumn("AnniGiuridici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniGiuridici)
            Me.columnMesiGiuridici = New Global.System.Data.DataColumn("MesiGiuridici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiGiuridici)
            Me.columnGiorniGiuridici = New Global.System.Data.DataColumn("GiorniGiuridici", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniGiuridici)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnOreMansione = New Global.System.Data.DataColumn("OreMansione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreMansione)
            Me.columnOreAggiuntive = New Global.System.Data.DataColumn("OreAggiuntive", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiuntive)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnC_NomeMotivazione = New Global.System.Data.DataColumn("C_NomeMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMotivazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnDataCorrente, Me.columnCodiceMotivazione}, true))
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnCodiceDipende.MaxLength = 10
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnDataCorrente.Caption = "Data Corrente"
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnCodiceMotivazione.Caption = "Codice Motivazione"
            Me.columnMotivazione.MaxLength = 60
            Me.columnMansione.Caption = "Mansione Stipendio"
            Me.columnMansioneStipendio.Caption = "Mansione Funzione"
            Me.columnNomeClasseStip.Caption = "Classe"
            Me.columnScattoStip.Caption = "Posizione Stipendio"
            Me.columnScattoStip.DefaultValue = CType(0,Integer)
            Me.columnLivelloFunzione.Caption = "Livello Funzione"
            Me.columnAnniTotali.Caption = "Anni Totali"
            Me.columnAnniTotali.DefaultValue = CType(0,Integer)
            Me.columnMesiTotali.Caption = "Mesi Totali"
            Me.columnMesiTotali.DefaultValue = CType(0,Integer)
            Me.columnAnniEconomici.DefaultValue = CType(0,Integer)
            Me.columnMesiEconomici.DefaultValue = CType(0,Integer)
            Me.columnAnniGiuridici.Caption = "MesiGiuridici"
            Me.columnAnniGiuridici.DefaultValue = CType(0,Integer)
            Me.columnMesiGiuridici.Caption = "MesiFunzione"
            Me.columnMesiGiuridici.DefaultValue = CType(0,Integer)
            Me.columnOreFatte.DefaultValue = CType(0,Integer)
            Me.columnAdPersonam.DefaultValue = CType(0,Decimal)
            Me.columnC_NomeMotivazione.ReadOnly = true
            Me.columnC_NomeMotivazione.Caption = "Motivazione"
            Me.columnC_NomeMotivazione.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCarrieraRuoloRow() As CarrieraRuoloRow
            Return CType(Me.NewRow,CarrieraRuoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CarrieraRuoloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CarrieraRuoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.C_NomeMotivazioneColumn.Expression = "Parent(Motivazione_Carriera).NomeMotivazione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CarrieraRuoloRowChanged(Me, New CarrieraRuoloRowChangeEvent(CType(e.Row,CarrieraRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CarrieraRuoloRowChanging(Me, New CarrieraRuoloRowChangeEvent(CType(e.Row,CarrieraRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CarrieraRuoloRowDeleted(Me, New CarrieraRuoloRowChangeEvent(CType(e.Row,CarrieraRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CarrieraRuoloRowDeleting(Me, New CarrieraRuoloRowChangeEvent(CType(e.Row,CarrieraRuoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCarrieraRuoloRow(ByVal row As CarrieraRuoloRow)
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
            attribute2.FixedValue = "CarrieraRuoloDataTable"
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
    Partial Public Class TabMotivazioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of TabMotivazioneRow)
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnNomeMotivazione As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TabMotivazione"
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
        Public ReadOnly Property CodiceMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomeMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TabMotivazioneRow
            Get
                Return CType(Me.Rows(index),TabMotivazioneRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TabMotivazioneRowChanging As TabMotivazioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TabMotivazioneRowChanged As TabMotivazioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TabMotivazioneRowDeleting As TabMotivazioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event TabMotivazioneRowDeleted As TabMotivazioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddTabMotivazioneRow(ByVal row As TabMotivazioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddTabMotivazioneRow(ByVal CodiceMotivazione As Integer, ByVal NomeMotivazione As String, ByVal Tipo As String) As TabMotivazioneRow
            Dim rowTabMotivazioneRow As TabMotivazioneRow = CType(Me.NewRow,TabMotivazioneRow)
            Dim columnValuesArray() As Object = New Object() {CodiceMotivazione, NomeMotivazione, Tipo}
            rowTabMotivazioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTabMotivazioneRow)
            Return rowTabMotivazioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TabMotivazioneDataTable = CType(MyBase.Clone,TabMotivazioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TabMotivazioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnNomeMotivazione = MyBase.Columns("NomeMotivazione")
            Me.columnTipo = MyBase.Columns("Tipo")
        End Sub
        
    End Class
    
End Class
