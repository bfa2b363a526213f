'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsCarriera"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsCarriera
    Inherits Global.System.Data.DataSet
    
    Private tableDatiCarriera As DatiCarrieraDataTable
    
    Private tableCarrieraRuolo As CarrieraRuoloDataTable
    
    Private tableRiepilogoImportiStipendi As RiepilogoImportiStipendiDataTable
    
    Private tableTabMotivazione As TabMotivazioneDataTable
    
    Private tableTabMotivazione_Archivio As TabMotivazione_ArchivioDataTable
    
    Private tableDatiUtiliPreruolo As DatiUtiliPreruoloDataTable
    
    Private relationMotivazione_DatiCarriera As Global.System.Data.DataRelation
    
    Private relationMotivazione_Carriera As Global.System.Data.DataRelation
    
    Private relationTabMotivazione_Archivio_RiepilogoImportiStipendi As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DatiCarriera")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCarrieraDataTable(ds.Tables("DatiCarriera")))
            End If
            If (Not (ds.Tables("CarrieraRuolo")) Is Nothing) Then
                MyBase.Tables.Add(New CarrieraRuoloDataTable(ds.Tables("CarrieraRuolo")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("TabMotivazione")) Is Nothing) Then
                MyBase.Tables.Add(New TabMotivazioneDataTable(ds.Tables("TabMotivazione")))
            End If
            If (Not (ds.Tables("TabMotivazione_Archivio")) Is Nothing) Then
                MyBase.Tables.Add(New TabMotivazione_ArchivioDataTable(ds.Tables("TabMotivazione_Archivio")))
            End If
            If (Not (ds.Tables("DatiUtiliPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New DatiUtiliPreruoloDataTable(ds.Tables("DatiUtiliPreruolo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiCarriera() As DatiCarrieraDataTable
        Get
            Return Me.tableDatiCarriera
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CarrieraRuolo() As CarrieraRuoloDataTable
        Get
            Return Me.tableCarrieraRuolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiepilogoImportiStipendi() As RiepilogoImportiStipendiDataTable
        Get
            Return Me.tableRiepilogoImportiStipendi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabMotivazione() As TabMotivazioneDataTable
        Get
            Return Me.tableTabMotivazione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TabMotivazione_Archivio() As TabMotivazione_ArchivioDataTable
        Get
            Return Me.tableTabMotivazione_Archivio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiUtiliPreruolo() As DatiUtiliPreruoloDataTable
        Get
            Return Me.tableDatiUtiliPreruolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DtsCarriera = CType(MyBase.Clone,DtsCarriera)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DatiCarriera")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCarrieraDataTable(ds.Tables("DatiCarriera")))
            End If
            If (Not (ds.Tables("CarrieraRuolo")) Is Nothing) Then
                MyBase.Tables.Add(New CarrieraRuoloDataTable(ds.Tables("CarrieraRuolo")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("TabMotivazione")) Is Nothing) Then
                MyBase.Tables.Add(New TabMotivazioneDataTable(ds.Tables("TabMotivazione")))
            End If
            If (Not (ds.Tables("TabMotivazione_Archivio")) Is Nothing) Then
                MyBase.Tables.Add(New TabMotivazione_ArchivioDataTable(ds.Tables("TabMotivazione_Archivio")))
            End If
            If (Not (ds.Tables("DatiUtiliPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New DatiUtiliPreruoloDataTable(ds.Tables("DatiUtiliPreruolo")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDatiCarriera = CType(MyBase.Tables("DatiCarriera"),DatiCarrieraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiCarriera) Is Nothing) Then
                Me.tableDatiCarriera.InitVars
            End If
        End If
        Me.tableCarrieraRuolo = CType(MyBase.Tables("CarrieraRuolo"),CarrieraRuoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCarrieraRuolo) Is Nothing) Then
                Me.tableCarrieraRuolo.InitVars
            End If
        End If
        Me.tableRiepilogoImportiStipendi = CType(MyBase.Tables("RiepilogoImportiStipendi"),RiepilogoImportiStipendiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiepilogoImportiStipendi) Is Nothing) Then
                Me.tableRiepilogoImportiStipendi.InitVars
            End If
        End If
        Me.tableTabMotivazione = CType(MyBase.Tables("TabMotivazione"),TabMotivazioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabMotivazione) Is Nothing) Then
                Me.tableTabMotivazione.InitVars
            End If
        End If
        Me.tableTabMotivazione_Archivio = CType(MyBase.Tables("TabMotivazione_Archivio"),TabMotivazione_ArchivioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTabMotivazione_Archivio) Is Nothing) Then
                Me.tableTabMotivazione_Archivio.InitVars
            End If
        End If
        Me.tableDatiUtiliPreruolo = CType(MyBase.Tables("DatiUtiliPreruolo"),DatiUtiliPreruoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiUtiliPreruolo) Is Nothing) Then
                Me.tableDatiUtiliPreruolo.InitVars
            End If
        End If
        Me.relationMotivazione_DatiCarriera = Me.Relations("Motivazione_DatiCarriera")
        Me.relationMotivazione_Carriera = Me.Relations("Motivazione_Carriera")
        Me.relationTabMotivazione_Archivio_RiepilogoImportiStipendi = Me.Relations("TabMotivazione_Archivio_RiepilogoImportiStipendi")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsCarriera"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsCarriera.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatiCarriera = New DatiCarrieraDataTable(false)
        MyBase.Tables.Add(Me.tableDatiCarriera)
        Me.tableCarrieraRuolo = New CarrieraRuoloDataTable(false)
        MyBase.Tables.Add(Me.tableCarrieraRuolo)
        Me.tableRiepilogoImportiStipendi = New RiepilogoImportiStipendiDataTable(false)
        MyBase.Tables.Add(Me.tableRiepilogoImportiStipendi)
        Me.tableTabMotivazione = New TabMotivazioneDataTable()
        MyBase.Tables.Add(Me.tableTabMotivazione)
        Me.tableTabMotivazione_Archivio = New TabMotivazione_ArchivioDataTable()
        MyBase.Tables.Add(Me.tableTabMotivazione_Archivio)
        Me.tableDatiUtiliPreruolo = New DatiUtiliPreruoloDataTable()
        MyBase.Tables.Add(Me.tableDatiUtiliPreruolo)
        Me.relationMotivazione_DatiCarriera = New Global.System.Data.DataRelation("Motivazione_DatiCarriera", New Global.System.Data.DataColumn() {Me.tableTabMotivazione_Archivio.CodiceMotivazioneColumn}, New Global.System.Data.DataColumn() {Me.tableDatiCarriera.CodiceMotivazioneColumn}, false)
        Me.Relations.Add(Me.relationMotivazione_DatiCarriera)
        Me.relationMotivazione_Carriera = New Global.System.Data.DataRelation("Motivazione_Carriera", New Global.System.Data.DataColumn() {Me.tableTabMotivazione_Archivio.CodiceMotivazioneColumn}, New Global.System.Data.DataColumn() {Me.tableCarrieraRuolo.CodiceMotivazioneColumn}, false)
        Me.Relations.Add(Me.relationMotivazione_Carriera)
        Me.relationTabMotivazione_Archivio_RiepilogoImportiStipendi = New Global.System.Data.DataRelation("TabMotivazione_Archivio_RiepilogoImportiStipendi", New Global.System.Data.DataColumn() {Me.tableTabMotivazione_Archivio.CodiceMotivazioneColumn}, New Global.System.Data.DataColumn() {Me.tableRiepilogoImportiStipendi.CodiceMotivazioneColumn}, false)
        Me.Relations.Add(Me.relationTabMotivazione_Archivio_RiepilogoImportiStipendi)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDatiCarriera() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCarrieraRuolo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRiepilogoImportiStipendi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTabMotivazione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeTabMotivazione_Archivio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDatiUtiliPreruolo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsCarriera = New DtsCarriera()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitExpressions()
        Me.DatiCarriera.C_NomeMotivazioneColumn.Expression = "Parent(Motivazione_DatiCarriera).NomeMotivazione"
        Me.CarrieraRuolo.C_NomeMotivazioneColumn.Expression = "Parent(Motivazione_Carriera).NomeMotivazione"
        Me.RiepilogoImportiStipendi.C_NomeMotivazioneColumn.Expression = "Parent(TabMotivazione_Archivio_RiepilogoImportiStipendi).NomeMotivazione"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DatiCarrieraRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiCarrieraRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub CarrieraRuoloRowChangeEventHandler(ByVal sender As Object, ByVal e As CarrieraRuoloRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RiepilogoImportiStipendiRowChangeEventHandler(ByVal sender As Object, ByVal e As RiepilogoImportiStipendiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub TabMotivazioneRowChangeEventHandler(ByVal sender As Object, ByVal e As TabMotivazioneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub TabMotivazione_ArchivioRowChangeEventHandler(ByVal sender As Object, ByVal e As TabMotivazione_ArchivioRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DatiUtiliPreruoloRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiUtiliPreruoloRowChangeEvent)
    
End Class
