'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsPensione"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsPensione
    Inherits Global.System.Data.DataSet
    
    Private tablePensione As PensioneDataTable
    
    Private tableBakPensioneIndap As BakPensioneIndapDataTable
    
    Private tableIndiciIstat As IndiciIstatDataTable
    
    Private tableStipendioMedio As StipendioMedioDataTable
    
    Private tableImportiStipendiMedi As ImportiStipendiMediDataTable
    
    Private tableMontanteContributivo As MontanteContributivoDataTable
    
    Private tableMontanteContriButivoFigurativo95 As MontanteContriButivoFigurativo95DataTable
    
    Private tableMontanteContributivoPreruolo As MontanteContributivoPreruoloDataTable
    
    Private tableMontanteContributivoFigurativoInabilita As MontanteContributivoFigurativoInabilitaDataTable
    
    Private tableRiepilogoPensione As RiepilogoPensioneDataTable
    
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
            If (Not (ds.Tables("Pensione")) Is Nothing) Then
                MyBase.Tables.Add(New PensioneDataTable(ds.Tables("Pensione")))
            End If
            If (Not (ds.Tables("BakPensioneIndap")) Is Nothing) Then
                MyBase.Tables.Add(New BakPensioneIndapDataTable(ds.Tables("BakPensioneIndap")))
            End If
            If (Not (ds.Tables("IndiciIstat")) Is Nothing) Then
                MyBase.Tables.Add(New IndiciIstatDataTable(ds.Tables("IndiciIstat")))
            End If
            If (Not (ds.Tables("StipendioMedio")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMedioDataTable(ds.Tables("StipendioMedio")))
            End If
            If (Not (ds.Tables("ImportiStipendiMedi")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMediDataTable(ds.Tables("ImportiStipendiMedi")))
            End If
            If (Not (ds.Tables("MontanteContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoDataTable(ds.Tables("MontanteContributivo")))
            End If
            If (Not (ds.Tables("MontanteContriButivoFigurativo95")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContriButivoFigurativo95DataTable(ds.Tables("MontanteContriButivoFigurativo95")))
            End If
            If (Not (ds.Tables("MontanteContributivoPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoPreruoloDataTable(ds.Tables("MontanteContributivoPreruolo")))
            End If
            If (Not (ds.Tables("MontanteContributivoFigurativoInabilita")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoFigurativoInabilitaDataTable(ds.Tables("MontanteContributivoFigurativoInabilita")))
            End If
            If (Not (ds.Tables("RiepilogoPensione")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoPensioneDataTable(ds.Tables("RiepilogoPensione")))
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
    Public ReadOnly Property Pensione() As PensioneDataTable
        Get
            Return Me.tablePensione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BakPensioneIndap() As BakPensioneIndapDataTable
        Get
            Return Me.tableBakPensioneIndap
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IndiciIstat() As IndiciIstatDataTable
        Get
            Return Me.tableIndiciIstat
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StipendioMedio() As StipendioMedioDataTable
        Get
            Return Me.tableStipendioMedio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportiStipendiMedi() As ImportiStipendiMediDataTable
        Get
            Return Me.tableImportiStipendiMedi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontanteContributivo() As MontanteContributivoDataTable
        Get
            Return Me.tableMontanteContributivo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontanteContriButivoFigurativo95() As MontanteContriButivoFigurativo95DataTable
        Get
            Return Me.tableMontanteContriButivoFigurativo95
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontanteContributivoPreruolo() As MontanteContributivoPreruoloDataTable
        Get
            Return Me.tableMontanteContributivoPreruolo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontanteContributivoFigurativoInabilita() As MontanteContributivoFigurativoInabilitaDataTable
        Get
            Return Me.tableMontanteContributivoFigurativoInabilita
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiepilogoPensione() As RiepilogoPensioneDataTable
        Get
            Return Me.tableRiepilogoPensione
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
        Dim cln As DtsPensione = CType(MyBase.Clone,DtsPensione)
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
            If (Not (ds.Tables("Pensione")) Is Nothing) Then
                MyBase.Tables.Add(New PensioneDataTable(ds.Tables("Pensione")))
            End If
            If (Not (ds.Tables("BakPensioneIndap")) Is Nothing) Then
                MyBase.Tables.Add(New BakPensioneIndapDataTable(ds.Tables("BakPensioneIndap")))
            End If
            If (Not (ds.Tables("IndiciIstat")) Is Nothing) Then
                MyBase.Tables.Add(New IndiciIstatDataTable(ds.Tables("IndiciIstat")))
            End If
            If (Not (ds.Tables("StipendioMedio")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMedioDataTable(ds.Tables("StipendioMedio")))
            End If
            If (Not (ds.Tables("ImportiStipendiMedi")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMediDataTable(ds.Tables("ImportiStipendiMedi")))
            End If
            If (Not (ds.Tables("MontanteContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoDataTable(ds.Tables("MontanteContributivo")))
            End If
            If (Not (ds.Tables("MontanteContriButivoFigurativo95")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContriButivoFigurativo95DataTable(ds.Tables("MontanteContriButivoFigurativo95")))
            End If
            If (Not (ds.Tables("MontanteContributivoPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoPreruoloDataTable(ds.Tables("MontanteContributivoPreruolo")))
            End If
            If (Not (ds.Tables("MontanteContributivoFigurativoInabilita")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoFigurativoInabilitaDataTable(ds.Tables("MontanteContributivoFigurativoInabilita")))
            End If
            If (Not (ds.Tables("RiepilogoPensione")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoPensioneDataTable(ds.Tables("RiepilogoPensione")))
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
        Me.tablePensione = CType(MyBase.Tables("Pensione"),PensioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePensione) Is Nothing) Then
                Me.tablePensione.InitVars
            End If
        End If
        Me.tableBakPensioneIndap = CType(MyBase.Tables("BakPensioneIndap"),BakPensioneIndapDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBakPensioneIndap) Is Nothing) Then
                Me.tableBakPensioneIndap.InitVars
            End If
        End If
        Me.tableIndiciIstat = CType(MyBase.Tables("IndiciIstat"),IndiciIstatDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIndiciIstat) Is Nothing) Then
                Me.tableIndiciIstat.InitVars
            End If
        End If
        Me.tableStipendioMedio = CType(MyBase.Tables("StipendioMedio"),StipendioMedioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioMedio) Is Nothing) Then
                Me.tableStipendioMedio.InitVars
            End If
        End If
        Me.tableImportiStipendiMedi = CType(MyBase.Tables("ImportiStipendiMedi"),ImportiStipendiMediDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportiStipendiMedi) Is Nothing) Then
                Me.tableImportiStipendiMedi.InitVars
            End If
        End If
        Me.tableMontanteContributivo = CType(MyBase.Tables("MontanteContributivo"),MontanteContributivoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMontanteContributivo) Is Nothing) Then
                Me.tableMontanteContributivo.InitVars
            End If
        End If
        Me.tableMontanteContriButivoFigurativo95 = CType(MyBase.Tables("MontanteContriButivoFigurativo95"),MontanteContriButivoFigurativo95DataTable)
        If (initTable = true) Then
            If (Not (Me.tableMontanteContriButivoFigurativo95) Is Nothing) Then
                Me.tableMontanteContriButivoFigurativo95.InitVars
            End If
        End If
        Me.tableMontanteContributivoPreruolo = CType(MyBase.Tables("MontanteContributivoPreruolo"),MontanteContributivoPreruoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMontanteContributivoPreruolo) Is Nothing) Then
                Me.tableMontanteContributivoPreruolo.InitVars
            End If
        End If
        Me.tableMontanteContributivoFigurativoInabilita = CType(MyBase.Tables("MontanteContributivoFigurativoInabilita"),MontanteContributivoFigurativoInabilitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMontanteContributivoFigurativoInabilita) Is Nothing) Then
                Me.tableMontanteContributivoFigurativoInabilita.InitVars
            End If
        End If
        Me.tableRiepilogoPensione = CType(MyBase.Tables("RiepilogoPensione"),RiepilogoPensioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiepilogoPensione) Is Nothing) Then
                Me.tableRiepilogoPensione.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsPensione"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsPensione.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePensione = New PensioneDataTable(false)
        MyBase.Tables.Add(Me.tablePensione)
        Me.tableBakPensioneIndap = New BakPensioneIndapDataTable()
        MyBase.Tables.Add(Me.tableBakPensioneIndap)
        Me.tableIndiciIstat = New IndiciIstatDataTable(false)
        MyBase.Tables.Add(Me.tableIndiciIstat)
        Me.tableStipendioMedio = New StipendioMedioDataTable()
        MyBase.Tables.Add(Me.tableStipendioMedio)
        Me.tableImportiStipendiMedi = New ImportiStipendiMediDataTable()
        MyBase.Tables.Add(Me.tableImportiStipendiMedi)
        Me.tableMontanteContributivo = New MontanteContributivoDataTable()
        MyBase.Tables.Add(Me.tableMontanteContributivo)
        Me.tableMontanteContriButivoFigurativo95 = New MontanteContriButivoFigurativo95DataTable()
        MyBase.Tables.Add(Me.tableMontanteContriButivoFigurativo95)
        Me.tableMontanteContributivoPreruolo = New MontanteContributivoPreruoloDataTable()
        MyBase.Tables.Add(Me.tableMontanteContributivoPreruolo)
        Me.tableMontanteContributivoFigurativoInabilita = New MontanteContributivoFigurativoInabilitaDataTable()
        MyBase.Tables.Add(Me.tableMontanteContributivoFigurativoInabilita)
        Me.tableRiepilogoPensione = New RiepilogoPensioneDataTable()
        MyBase.Tables.Add(Me.tableRiepilogoPensione)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePensione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeBakPensioneIndap() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIndiciIstat() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStipendioMedio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportiStipendiMedi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMontanteContributivo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMontanteContriButivoFigurativo95() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMontanteContributivoPreruolo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMontanteContributivoFigurativoInabilita() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRiepilogoPensione() As Boolean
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
        Dim ds As DtsPensione = New DtsPensione()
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
        Me.Pensione.StipendioRiferimentoQuotaAMensileColumn.Expression = "StipendioRiferimentoQuotaA/12"
        Me.Pensione.StipendioFinaleQuotaAMensileColumn.Expression = "StipendioFinaleQuotaA/12"
        Me.Pensione.StipendioMedioQuotaBMensileColumn.Expression = "StipendioMedioQuotaB/12"
        Me.Pensione.StipendioFinaleQuotaBMensileColumn.Expression = "StipendioFinaleQuotaB/12"
        Me.Pensione.ImpPensQuotaAMensileColumn.Expression = "ImpPensQuotaA/12"
        Me.Pensione.ImpPensQuotaBMensileColumn.Expression = "ImpPensQuotaB/12"
        Me.Pensione.ImpMontanteContributivoMensileColumn.Expression = "ImpMontanteContributivo/12"
        Me.Pensione.ImpPensContributivoMensileColumn.Expression = "ImpPensContributivo/12"
        Me.IndiciIstat.CoefficienteColumn.Expression = "IndiceFinale/IndiceAnno"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub PensioneRowChangeEventHandler(ByVal sender As Object, ByVal e As PensioneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub BakPensioneIndapRowChangeEventHandler(ByVal sender As Object, ByVal e As BakPensioneIndapRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub IndiciIstatRowChangeEventHandler(ByVal sender As Object, ByVal e As IndiciIstatRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StipendioMedioRowChangeEventHandler(ByVal sender As Object, ByVal e As StipendioMedioRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ImportiStipendiMediRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportiStipendiMediRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub MontanteContributivoRowChangeEventHandler(ByVal sender As Object, ByVal e As MontanteContributivoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub MontanteContriButivoFigurativo95RowChangeEventHandler(ByVal sender As Object, ByVal e As MontanteContriButivoFigurativo95RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub MontanteContributivoPreruoloRowChangeEventHandler(ByVal sender As Object, ByVal e As MontanteContributivoPreruoloRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub MontanteContributivoFigurativoInabilitaRowChangeEventHandler(ByVal sender As Object, ByVal e As MontanteContributivoFigurativoInabilitaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RiepilogoPensioneRowChangeEventHandler(ByVal sender As Object, ByVal e As RiepilogoPensioneRowChangeEvent)
    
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OpzioneTuttoContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneTuttoContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiMancantiPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMancantiPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeOrfaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeOrfani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualePrivilegiataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualePrivilegiata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeLegge95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeLegge95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeRiduzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeRiduzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RapportoOreGiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOreGiorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioRiferimentoQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioRiferimentoQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioRiferimentoQuotaAMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioRiferimentoQuotaAMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioFinaleQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioFinaleQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioFinaleQuotaAMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioFinaleQuotaAMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioMedioQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioMedioQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioMedioQuotaBMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioMedioQuotaBMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioFinaleQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioFinaleQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioFinaleQuotaBMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioFinaleQuotaBMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaAMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaAMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaBMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaBMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpTotRetributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTotRetributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMontanteContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMontanteContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMontanteContributivoMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMontanteContributivoMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensContributivoMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensContributivoMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMedInabContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMedInabContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensioneTotaleLordaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensioneTotaleLorda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMontanteContributivoInabilitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMontanteContributivoInabilita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBasePensionabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBasePensionabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensionePrivilegiataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensionePrivilegiata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBasePensionabile80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBasePensionabile80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBasePartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBasePartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpDetrazPartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpDetrazPartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBaseOrfaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBaseOrfani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpAggiuntaOrfaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAggiuntaOrfani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBaseDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBaseDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBaseLegge95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBaseLegge95
            End Get
        End Property
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BakPensioneIndapDataTable
        Inherits Global.System.Data.TypedTableBase(Of BakPensioneIndapRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCalcolo As Global.System.Data.DataColumn
        
        Private columnDataPensione As Global.System.Data.DataColumn
        
        Private columnDataCessazione As Global.System.Data.DataColumn
        
        Private columnDataContributivo As Global.System.Data.DataColumn
        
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
        
        Private columnStipendioFinaleQuotaA As Global.System.Data.DataColumn
        
        Private columnStipendioMedioQuotaB As Global.System.Data.DataColumn
        
        Private columnStipendioFinaleQuotaB As Global.System.Data.DataColumn
        
        Private columnImpIIS As Global.System.Data.DataColumn
        
        Private columnImpPensIIS As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaA As Global.System.Data.DataColumn
        
        Private columnImpPensQuotaB As Global.System.Data.DataColumn
        
        Private columnImpTotRetributivo As Global.System.Data.DataColumn
        
        Private columnImpMontanteContributivo As Global.System.Data.DataColumn
        
        Private columnImpPensContributivo As Global.System.Data.DataColumn
        
        Private columnImpMedInabContributivo As Global.System.Data.DataColumn
        
        Private columnImpPensioneTotaleLorda As Global.System.Data.DataColumn
        
        Private columnMontanteContributivoInabilità As Global.System.Data.DataColumn
        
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
            MyBase.New
            Me.TableName = "BakPensioneIndap"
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
        Public ReadOnly Property DataContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataContributivo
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OpzioneTuttoContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneTuttoContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiMancantiPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMancantiPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeOrfaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeOrfani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualePrivilegiataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualePrivilegiata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeLegge95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeLegge95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeRiduzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeRiduzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RapportoOreGiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOreGiorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioRiferimentoQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioRiferimentoQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioFinaleQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioFinaleQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioMedioQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioMedioQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioFinaleQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioFinaleQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensQuotaBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensQuotaB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpTotRetributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTotRetributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMontanteContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMontanteContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMedInabContributivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMedInabContributivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensioneTotaleLordaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensioneTotaleLorda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContributivoInabilitàColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContributivoInabilità
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBasePensionabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBasePensionabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensionePrivilegiataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensionePrivilegiata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBasePensionabile80Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBasePensionabile80
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBasePartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBasePartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpDetrazPartTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpDetrazPartTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBaseOrfaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBaseOrfani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpAggiuntaOrfaniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAggiuntaOrfani
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBaseDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBaseDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpDetrazioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpDetrazioni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpBaseLegge95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpBaseLegge95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpDetrazLegge95Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpDetrazLegge95
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensioneTotaleRidottaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensioneTotaleRidotta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipRif92Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipRif92
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercStip92Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercStip92
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipFinale92Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipFinale92
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipMedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercMedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipMedioFinaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipMedioFinale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercIISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercStipTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercStipTotale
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As BakPensioneIndapRow
            Get
                Return CType(Me.Rows(index),BakPensioneIndapRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BakPensioneIndapRowChanging As BakPensioneIndapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BakPensioneIndapRowChanged As BakPensioneIndapRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BakPensioneIndapRowDeleting As BakPensioneIndapRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "BakPensioneIndapDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IndiciIstatDataTable
        Inherits Global.System.Data.TypedTableBase(Of IndiciIstatRow)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnIndiceTrovato As Global.System.Data.DataColumn
        
        Private columnIndiceFinale As Global.System.Data.DataColumn
        
        Private columnIndiceAnno As Global.System.Data.DataColumn
        
        Private columnCoefficiente As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "IndiciIstat"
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
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceTrovatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceTrovato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceFinaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceFinale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CoefficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoefficiente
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As IndiciIstatRow
            Get
                Return CType(Me.Rows(index),IndiciIstatRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IndiciIstatRowChanging As IndiciIstatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IndiciIstatRowChanged As IndiciIstatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IndiciIstatRowDeleting As IndiciIstatRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event IndiciIstatRowDeleted As IndiciIstatRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddIndiciIstatRow(ByVal row As IndiciIstatRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddIndiciIstatRow( _
                    ByVal Anno As Short,  _
                    ByVal IndiceTrovato As Single,  _
                    ByVal IndiceFinale As Single,  _
                    ByVal IndiceAnno As Single,  _
                    ByVal Coefficiente As Single) As IndiciIstatRow
            Dim rowIndiciIstatRow As IndiciIstatRow = CType(Me.NewRow,IndiciIstatRow)
            Dim columnValuesArray() As Object = New Object() {Anno, IndiceTrovato, IndiceFinale, IndiceAnno, Coefficiente}
            rowIndiciIstatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIndiciIstatRow)
            Return rowIndiciIstatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddIndiciIstatRow( _
                    ByVal Anno As Short,  _
                    ByVal IndiceTrovato As Single,  _
                    ByVal IndiceFinale As Single,  _
                    ByVal IndiceAnno As Single) As IndiciIstatRow
            Dim rowIndiciIstatRow As IndiciIstatRow = CType(Me.NewRow,IndiciIstatRow)
            Dim columnValuesArray() As Object = New Object() {Anno, IndiceTrovato, IndiceFinale, IndiceAnno, Nothing}
            rowIndiciIstatRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIndiciIstatRow)
            Return rowIndiciIstatRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IndiciIstatDataTable = CType(MyBase.Clone,IndiciIstatDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IndiciIstatDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnIndiceTrovato = MyBase.Columns("IndiceTrovato")
            Me.columnIndiceFinale = MyBase.Columns("IndiceFinale")
            Me.columnIndiceAnno = MyBase.Columns("IndiceAnno")
            Me.columnCoefficiente = MyBase.Columns("Coefficiente")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnIndiceTrovato = New Global.System.Data.DataColumn("IndiceTrovato", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceTrovato)
            Me.columnIndiceFinale = New Global.System.Data.DataColumn("IndiceFinale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceFinale)
            Me.columnIndiceAnno = New Global.System.Data.DataColumn("IndiceAnno", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceAnno)
            Me.columnCoefficiente = New Global.System.Data.DataColumn("Coefficiente", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoefficiente)
            Me.columnCoefficiente.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewIndiciIstatRow() As IndiciIstatRow
            Return CType(Me.NewRow,IndiciIstatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IndiciIstatRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IndiciIstatRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.CoefficienteColumn.Expression = "IndiceFinale/IndiceAnno"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IndiciIstatRowChanged(Me, New IndiciIstatRowChangeEvent(CType(e.Row,IndiciIstatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IndiciIstatRowChanging(Me, New IndiciIstatRowChangeEvent(CType(e.Row,IndiciIstatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IndiciIstatRowDeleted(Me, New IndiciIstatRowChangeEvent(CType(e.Row,IndiciIstatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IndiciIstatRowDeleting(Me, New IndiciIstatRowChangeEvent(CType(e.Row,IndiciIstatRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveIndiciIstatRow(ByVal row As IndiciIstatRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class StipendioMedioDataTable
        Inherits Global.System.Data.TypedTableBase(Of StipendioMedioRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnTipoCalcolo As Global.System.Data.DataColumn
        
        Private columnMesiComplessivi As Global.System.Data.DataColumn
        
        Private columnImportoComplessivoTecnico As Global.System.Data.DataColumn
        
        Private columnContingenza As Global.System.Data.DataColumn
        
        Private columnImportoMedio As Global.System.Data.DataColumn
        
        Private columnImpMed18 As Global.System.Data.DataColumn
        
        Private columnTotaleCon18 As Global.System.Data.DataColumn
        
        Private columnImpAgg As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "StipendioMedio"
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
        Public ReadOnly Property TipoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiComplessiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiComplessivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImportoComplessivoTecnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoComplessivoTecnico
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
        Public ReadOnly Property ImportoMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoMedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpMed18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpMed18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleCon18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleCon18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpAggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAgg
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As StipendioMedioRow
            Get
                Return CType(Me.Rows(index),StipendioMedioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMedioRowChanging As StipendioMedioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMedioRowChanged As StipendioMedioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMedioRowDeleting As StipendioMedioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event StipendioMedioRowDeleted As StipendioMedioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddStipendioMedioRow(ByVal row As StipendioMedioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddStipendioMedioRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal TipoCalcolo As String,  _
                    ByVal MesiComplessivi As Short,  _
                    ByVal ImportoComplessivoTecnico As Decimal,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal ImportoMedio As Decimal,  _
                    ByVal ImpMed18 As Decimal,  _
                    ByVal TotaleCon18 As Decimal,  _
                    ByVal ImpAgg As Decimal) As StipendioMedioRow
            Dim rowStipendioMedioRow As StipendioMedioRow = CType(Me.NewRow,StipendioMedioRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, TipoCalcolo, MesiComplessivi, ImportoComplessivoTecnico, Contingenza, ImportoMedio, ImpMed18, TotaleCon18, ImpAgg}
            rowStipendioMedioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStipendioMedioRow)
            Return rowStipendioMedioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StipendioMedioDataTable = CType(MyBase.Clone,StipendioMedioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StipendioMedioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnTipoCalcolo = MyBase.Columns("TipoCalcolo")
            Me.columnMesiComplessivi = MyBase.Columns("MesiComplessivi")
            Me.columnImportoComplessivoTecnico = MyBase.Columns("ImportoComplessivoTecnico")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnImportoMedio = MyBase.Columns("ImportoMedio")
            Me.columnImpMed18 = MyBase.Columns("ImpMed18")
            Me.columnTotaleCon18 = MyBase.Columns("TotaleCon18")
            Me.columnImpAgg = MyBase.Columns("ImpAgg")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnTipoCalcolo = New Global.System.Data.DataColumn("TipoCalcolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcolo)
            Me.columnMesiComplessivi = New Global.System.Data.DataColumn("MesiComplessivi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi)
            Me.columnImportoComplessivoTecnico = New Global.System.Data.DataColumn("ImportoComplessivoTecnico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoComplessivoTecnico)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnImportoMedio = New Global.System.Data.DataColumn("ImportoMedio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoMedio)
            Me.columnImpMed18 = New Global.System.Data.DataColumn("ImpMed18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMed18)
            Me.columnTotaleCon18 = New Global.System.Data.DataColumn("TotaleCon18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleCon18)
            Me.columnImpAgg = New Global.System.Data.DataColumn("ImpAgg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAgg)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewStipendioMedioRow() As StipendioMedioRow
            Return CType(Me.NewRow,StipendioMedioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StipendioMedioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StipendioMedioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StipendioMedioRowChanged(Me, New StipendioMedioRowChangeEvent(CType(e.Row,StipendioMedioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StipendioMedioRowChanging(Me, New StipendioMedioRowChangeEvent(CType(e.Row,StipendioMedioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StipendioMedioRowDeleted(Me, New StipendioMedioRowChangeEvent(CType(e.Row,StipendioMedioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StipendioMedioRowDeleting(Me, New StipendioMedioRowChangeEvent(CType(e.Row,StipendioMedioRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveStipendioMedioRow(ByVal row As StipendioMedioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "StipendioMedioDataTable"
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
    Partial Public Class ImportiStipendiMediDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiStipendiMediRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnTipoCalcolo As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnTipoCalcoloMedia As Global.System.Data.DataColumn
        
        Private columnNumeroMesi As Global.System.Data.DataColumn
        
        Private columnStipendioAnno As Global.System.Data.DataColumn
        
        Private columnImp18 As Global.System.Data.DataColumn
        
        Private columnStipendioCon18 As Global.System.Data.DataColumn
        
        Private columnIIS As Global.System.Data.DataColumn
        
        Private columnTotaleAnnoCon18 As Global.System.Data.DataColumn
        
        Private columnPuntoPerAnni As Global.System.Data.DataColumn
        
        Private columnIndiceIstatIniziale As Global.System.Data.DataColumn
        
        Private columnIndiceIstatAnno As Global.System.Data.DataColumn
        
        Private columnCoefRivalutazione As Global.System.Data.DataColumn
        
        Private columnStipendioRivalutato As Global.System.Data.DataColumn
        
        Private columnStipendioTecnico As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ImportiStipendiMedi"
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
        Public ReadOnly Property TipoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoCalcoloMediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcoloMedia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumeroMesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Imp18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioCon18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioCon18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleAnnoCon18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleAnnoCon18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PuntoPerAnniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntoPerAnni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceIstatInizialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceIstatIniziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceIstatAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceIstatAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CoefRivalutazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoefRivalutazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioRivalutato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioTecnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioTecnico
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportiStipendiMediRow
            Get
                Return CType(Me.Rows(index),ImportiStipendiMediRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMediRowChanging As ImportiStipendiMediRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMediRowChanged As ImportiStipendiMediRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMediRowDeleting As ImportiStipendiMediRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMediRowDeleted As ImportiStipendiMediRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddImportiStipendiMediRow(ByVal row As ImportiStipendiMediRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImportiStipendiMediRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal TipoCalcolo As String,  _
                    ByVal Anno As Short,  _
                    ByVal TipoCalcoloMedia As String,  _
                    ByVal NumeroMesi As Short,  _
                    ByVal StipendioAnno As Decimal,  _
                    ByVal Imp18 As Decimal,  _
                    ByVal StipendioCon18 As Decimal,  _
                    ByVal IIS As Decimal,  _
                    ByVal TotaleAnnoCon18 As Decimal,  _
                    ByVal PuntoPerAnni As Single,  _
                    ByVal IndiceIstatIniziale As Single,  _
                    ByVal IndiceIstatAnno As Single,  _
                    ByVal CoefRivalutazione As Single,  _
                    ByVal StipendioRivalutato As Decimal,  _
                    ByVal StipendioTecnico As Decimal) As ImportiStipendiMediRow
            Dim rowImportiStipendiMediRow As ImportiStipendiMediRow = CType(Me.NewRow,ImportiStipendiMediRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, TipoCalcolo, Anno, TipoCalcoloMedia, NumeroMesi, StipendioAnno, Imp18, StipendioCon18, IIS, TotaleAnnoCon18, PuntoPerAnni, IndiceIstatIniziale, IndiceIstatAnno, CoefRivalutazione, StipendioRivalutato, StipendioTecnico}
            rowImportiStipendiMediRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiStipendiMediRow)
            Return rowImportiStipendiMediRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImportiStipendiMediDataTable = CType(MyBase.Clone,ImportiStipendiMediDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImportiStipendiMediDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnTipoCalcolo = MyBase.Columns("TipoCalcolo")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnTipoCalcoloMedia = MyBase.Columns("TipoCalcoloMedia")
            Me.columnNumeroMesi = MyBase.Columns("NumeroMesi")
            Me.columnStipendioAnno = MyBase.Columns("StipendioAnno")
            Me.columnImp18 = MyBase.Columns("Imp18")
            Me.columnStipendioCon18 = MyBase.Columns("StipendioCon18")
            Me.columnIIS = MyBase.Columns("IIS")
            Me.columnTotaleAnnoCon18 = MyBase.Columns("TotaleAnnoCon18")
            Me.columnPuntoPerAnni = MyBase.Columns("PuntoPerAnni")
            Me.columnIndiceIstatIniziale = MyBase.Columns("IndiceIstatIniziale")
            Me.columnIndiceIstatAnno = MyBase.Columns("IndiceIstatAnno")
            Me.columnCoefRivalutazione = MyBase.Columns("CoefRivalutazione")
            Me.columnStipendioRivalutato = MyBase.Columns("StipendioRivalutato")
            Me.columnStipendioTecnico = MyBase.Columns("StipendioTecnico")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnTipoCalcolo = New Global.System.Data.DataColumn("TipoCalcolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcolo)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnTipoCalcoloMedia = New Global.System.Data.DataColumn("TipoCalcoloMedia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloMedia)
            Me.columnNumeroMesi = New Global.System.Data.DataColumn("NumeroMesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMesi)
            Me.columnStipendioAnno = New Global.System.Data.DataColumn("StipendioAnno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioAnno)
            Me.columnImp18 = New Global.System.Data.DataColumn("Imp18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImp18)
            Me.columnStipendioCon18 = New Global.System.Data.DataColumn("StipendioCon18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioCon18)
            Me.columnIIS = New Global.System.Data.DataColumn("IIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIIS)
            Me.columnTotaleAnnoCon18 = New Global.System.Data.DataColumn("TotaleAnnoCon18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleAnnoCon18)
            Me.columnPuntoPerAnni = New Global.System.Data.DataColumn("PuntoPerAnni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntoPerAnni)
            Me.columnIndiceIstatIniziale = New Global.System.Data.DataColumn("IndiceIstatIniziale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceIstatIniziale)
            Me.columnIndiceIstatAnno = New Global.System.Data.DataColumn("IndiceIstatAnno", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceIstatAnno)
            Me.columnCoefRivalutazione = New Global.System.Data.DataColumn("CoefRivalutazione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoefRivalutazione)
            Me.columnStipendioRivalutato = New Global.System.Data.DataColumn("StipendioRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioRivalutato)
            Me.columnStipendioTecnico = New Global.System.Data.DataColumn("StipendioTecnico", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioTecnico)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewImportiStipendiMediRow() As ImportiStipendiMediRow
            Return CType(Me.NewRow,ImportiStipendiMediRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportiStipendiMediRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportiStipendiMediRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ImportiStipendiMediRowChanged(Me, New ImportiStipendiMediRowChangeEvent(CType(e.Row,ImportiStipendiMediRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImportiStipendiMediRowChanging(Me, New ImportiStipendiMediRowChangeEvent(CType(e.Row,ImportiStipendiMediRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImportiStipendiMediRowDeleted(Me, New ImportiStipendiMediRowChangeEvent(CType(e.Row,ImportiStipendiMediRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImportiStipendiMediRowDeleting(Me, New ImportiStipendiMediRowChangeEvent(CType(e.Row,ImportiStipendiMediRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveImportiStipendiMediRow(ByVal row As ImportiStipendiMediRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "ImportiStipendiMediDataTable"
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
    Partial Public Class MontanteContributivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of MontanteContributivoRow)
        
        Private columnIndice As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnMesi As Global.System.Data.DataColumn
        
        Private columnMontanteAnniPrecedenti As Global.System.Data.DataColumn
        
        Private columnPIL As Global.System.Data.DataColumn
        
        Private columnMontanteContrRivalutato As Global.System.Data.DataColumn
        
        Private columnImpRetrAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnImpPerc18 As Global.System.Data.DataColumn
        
        Private columnImpRetrAnnoCorrenteCon18 As Global.System.Data.DataColumn
        
        Private columnAliquotaContribuzione As Global.System.Data.DataColumn
        
        Private columnMontanteContrAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnMontanteCompRivalutato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MontanteContributivo"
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
        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteAnniPrecedentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteAnniPrecedenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContrRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContrRivalutato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpRetrAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRetrAnnoCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPerc18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPerc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpRetrAnnoCorrenteCon18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRetrAnnoCorrenteCon18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AliquotaContribuzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaContribuzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContrAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContrAnnoCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteCompRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteCompRivalutato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MontanteContributivoRow
            Get
                Return CType(Me.Rows(index),MontanteContributivoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoRowChanging As MontanteContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoRowChanged As MontanteContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoRowDeleting As MontanteContributivoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoRowDeleted As MontanteContributivoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMontanteContributivoRow(ByVal row As MontanteContributivoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMontanteContributivoRow( _
                    ByVal Indice As Short,  _
                    ByVal Anno As Short,  _
                    ByVal Mesi As Short,  _
                    ByVal MontanteAnniPrecedenti As Decimal,  _
                    ByVal PIL As Single,  _
                    ByVal MontanteContrRivalutato As Decimal,  _
                    ByVal ImpRetrAnnoCorrente As Decimal,  _
                    ByVal ImpPerc18 As Decimal,  _
                    ByVal ImpRetrAnnoCorrenteCon18 As Decimal,  _
                    ByVal AliquotaContribuzione As Single,  _
                    ByVal MontanteContrAnnoCorrente As Decimal,  _
                    ByVal MontanteCompRivalutato As Decimal) As MontanteContributivoRow
            Dim rowMontanteContributivoRow As MontanteContributivoRow = CType(Me.NewRow,MontanteContributivoRow)
            Dim columnValuesArray() As Object = New Object() {Indice, Anno, Mesi, MontanteAnniPrecedenti, PIL, MontanteContrRivalutato, ImpRetrAnnoCorrente, ImpPerc18, ImpRetrAnnoCorrenteCon18, AliquotaContribuzione, MontanteContrAnnoCorrente, MontanteCompRivalutato}
            rowMontanteContributivoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontanteContributivoRow)
            Return rowMontanteContributivoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MontanteContributivoDataTable = CType(MyBase.Clone,MontanteContributivoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MontanteContributivoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIndice = MyBase.Columns("Indice")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnMesi = MyBase.Columns("Mesi")
            Me.columnMontanteAnniPrecedenti = MyBase.Columns("MontanteAnniPrecedenti")
            Me.columnPIL = MyBase.Columns("PIL")
            Me.columnMontanteContrRivalutato = MyBase.Columns("MontanteContrRivalutato")
            Me.columnImpRetrAnnoCorrente = MyBase.Columns("ImpRetrAnnoCorrente")
            Me.columnImpPerc18 = MyBase.Columns("ImpPerc18")
            Me.columnImpRetrAnnoCorrenteCon18 = MyBase.Columns("ImpRetrAnnoCorrenteCon18")
            Me.columnAliquotaContribuzione = MyBase.Columns("AliquotaContribuzione")
            Me.columnMontanteContrAnnoCorrente = MyBase.Columns("MontanteContrAnnoCorrente")
            Me.columnMontanteCompRivalutato = MyBase.Columns("MontanteCompRivalutato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnMesi = New Global.System.Data.DataColumn("Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesi)
            Me.columnMontanteAnniPrecedenti = New Global.System.Data.DataColumn("MontanteAnniPrecedenti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteAnniPrecedenti)
            Me.columnPIL = New Global.System.Data.DataColumn("PIL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIL)
            Me.columnMontanteContrRivalutato = New Global.System.Data.DataColumn("MontanteContrRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContrRivalutato)
            Me.columnImpRetrAnnoCorrente = New Global.System.Data.DataColumn("ImpRetrAnnoCorrente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRetrAnnoCorrente)
            Me.columnImpPerc18 = New Global.System.Data.DataColumn("ImpPerc18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPerc18)
            Me.columnImpRetrAnnoCorrenteCon18 = New Global.System.Data.DataColumn("ImpRetrAnnoCorrenteCon18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRetrAnnoCorrenteCon18)
            Me.columnAliquotaContribuzione = New Global.System.Data.DataColumn("AliquotaContribuzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaContribuzione)
            Me.columnMontanteContrAnnoCorrente = New Global.System.Data.DataColumn("MontanteContrAnnoCorrente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContrAnnoCorrente)
            Me.columnMontanteCompRivalutato = New Global.System.Data.DataColumn("MontanteCompRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteCompRivalutato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMontanteContributivoRow() As MontanteContributivoRow
            Return CType(Me.NewRow,MontanteContributivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MontanteContributivoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MontanteContributivoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MontanteContributivoRowChanged(Me, New MontanteContributivoRowChangeEvent(CType(e.Row,MontanteContributivoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MontanteContributivoRowChanging(Me, New MontanteContributivoRowChangeEvent(CType(e.Row,MontanteContributivoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MontanteContributivoRowDeleted(Me, New MontanteContributivoRowChangeEvent(CType(e.Row,MontanteContributivoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MontanteContributivoRowDeleting(Me, New MontanteContributivoRowChangeEvent(CType(e.Row,MontanteContributivoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMontanteContributivoRow(ByVal row As MontanteContributivoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "MontanteContributivoDataTable"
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
    Partial Public Class MontanteContriButivoFigurativo95DataTable
        Inherits Global.System.Data.TypedTableBase(Of MontanteContriButivoFigurativo95Row)
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnMontanteAnniPrecedenti As Global.System.Data.DataColumn
        
        Private columnPIL As Global.System.Data.DataColumn
        
        Private columnMontanteContrRivalutato As Global.System.Data.DataColumn
        
        Private columnImpRetrAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnNumeroGiorni As Global.System.Data.DataColumn
        
        Private columnAliquotaContribuzione As Global.System.Data.DataColumn
        
        Private columnMontanteContrAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnMontanteCompRivalutato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MontanteContriButivoFigurativo95"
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
        Public ReadOnly Property MontanteAnniPrecedentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteAnniPrecedenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContrRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContrRivalutato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpRetrAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRetrAnnoCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NumeroGiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroGiorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AliquotaContribuzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaContribuzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContrAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContrAnnoCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteCompRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteCompRivalutato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MontanteContriButivoFigurativo95Row
            Get
                Return CType(Me.Rows(index),MontanteContriButivoFigurativo95Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContriButivoFigurativo95RowChanging As MontanteContriButivoFigurativo95RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContriButivoFigurativo95RowChanged As MontanteContriButivoFigurativo95RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContriButivoFigurativo95RowDeleting As MontanteContriButivoFigurativo95RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContriButivoFigurativo95RowDeleted As MontanteContriButivoFigurativo95RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMontanteContriButivoFigurativo95Row(ByVal row As MontanteContriButivoFigurativo95Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMontanteContriButivoFigurativo95Row( _
                    ByVal Anno As Short,  _
                    ByVal MontanteAnniPrecedenti As Decimal,  _
                    ByVal PIL As Single,  _
                    ByVal MontanteContrRivalutato As Decimal,  _
                    ByVal ImpRetrAnnoCorrente As Decimal,  _
                    ByVal NumeroGiorni As Short,  _
                    ByVal AliquotaContribuzione As Single,  _
                    ByVal MontanteContrAnnoCorrente As Decimal,  _
                    ByVal MontanteCompRivalutato As Decimal) As MontanteContriButivoFigurativo95Row
            Dim rowMontanteContriButivoFigurativo95Row As MontanteContriButivoFigurativo95Row = CType(Me.NewRow,MontanteContriButivoFigurativo95Row)
            Dim columnValuesArray() As Object = New Object() {Anno, MontanteAnniPrecedenti, PIL, MontanteContrRivalutato, ImpRetrAnnoCorrente, NumeroGiorni, AliquotaContribuzione, MontanteContrAnnoCorrente, MontanteCompRivalutato}
            rowMontanteContriButivoFigurativo95Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontanteContriButivoFigurativo95Row)
            Return rowMontanteContriButivoFigurativo95Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MontanteContriButivoFigurativo95DataTable = CType(MyBase.Clone,MontanteContriButivoFigurativo95DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MontanteContriButivoFigurativo95DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnMontanteAnniPrecedenti = MyBase.Columns("MontanteAnniPrecedenti")
            Me.columnPIL = MyBase.Columns("PIL")
            Me.columnMontanteContrRivalutato = MyBase.Columns("MontanteContrRivalutato")
            Me.columnImpRetrAnnoCorrente = MyBase.Columns("ImpRetrAnnoCorrente")
            Me.columnNumeroGiorni = MyBase.Columns("NumeroGiorni")
            Me.columnAliquotaContribuzione = MyBase.Columns("AliquotaContribuzione")
            Me.columnMontanteContrAnnoCorrente = MyBase.Columns("MontanteContrAnnoCorrente")
            Me.columnMontanteCompRivalutato = MyBase.Columns("MontanteCompRivalutato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnMontanteAnniPrecedenti = New Global.System.Data.DataColumn("MontanteAnniPrecedenti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteAnniPrecedenti)
            Me.columnPIL = New Global.System.Data.DataColumn("PIL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIL)
            Me.columnMontanteContrRivalutato = New Global.System.Data.DataColumn("MontanteContrRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContrRivalutato)
            Me.columnImpRetrAnnoCorrente = New Global.System.Data.DataColumn("ImpRetrAnnoCorrente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRetrAnnoCorrente)
            Me.columnNumeroGiorni = New Global.System.Data.DataColumn("NumeroGiorni", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroGiorni)
            Me.columnAliquotaContribuzione = New Global.System.Data.DataColumn("AliquotaContribuzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaContribuzione)
            Me.columnMontanteContrAnnoCorrente = New Global.System.Data.DataColumn("MontanteContrAnnoCorrente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContrAnnoCorrente)
            Me.columnMontanteCompRivalutato = New Global.System.Data.DataColumn("MontanteCompRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteCompRivalutato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMontanteContriButivoFigurativo95Row() As MontanteContriButivoFigurativo95Row
            Return CType(Me.NewRow,MontanteContriButivoFigurativo95Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MontanteContriButivoFigurativo95Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MontanteContriButivoFigurativo95Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MontanteContriButivoFigurativo95RowChanged(Me, New MontanteContriButivoFigurativo95RowChangeEvent(CType(e.Row,MontanteContriButivoFigurativo95Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MontanteContriButivoFigurativo95RowChanging(Me, New MontanteContriButivoFigurativo95RowChangeEvent(CType(e.Row,MontanteContriButivoFigurativo95Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MontanteContriButivoFigurativo95RowDeleted(Me, New MontanteContriButivoFigurativo95RowChangeEvent(CType(e.Row,MontanteContriButivoFigurativo95Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MontanteContriButivoFigurativo95RowDeleting(Me, New MontanteContriButivoFigurativo95RowChangeEvent(CType(e.Row,MontanteContriButivoFigurativo95Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMontanteContriButivoFigurativo95Row(ByVal row As MontanteContriButivoFigurativo95Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "MontanteContriButivoFigurativo95DataTable"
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
    Partial Public Class MontanteContributivoPreruoloDataTable
        Inherits Global.System.Data.TypedTableBase(Of MontanteContributivoPreruoloRow)
        
        Private columnIndice As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnMesi As Global.System.Data.DataColumn
        
        Private columnMontanteAnniPrecedenti As Global.System.Data.DataColumn
        
        Private columnPIL As Global.System.Data.DataColumn
        
        Private columnMontanteContrRivalutato As Global.System.Data.DataColumn
        
        Private columnImpRetrAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnImpPerc18 As Global.System.Data.DataColumn
        
        Private columnImpRetrAnnoCorrenteCon18 As Global.System.Data.DataColumn
        
        Private columnAliquotaContribuzione As Global.System.Data.DataColumn
        
        Private columnMontanteContrAnnoCorrente As Global.System.Data.DataColumn
        
        Private columnMontanteCompRivalutato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MontanteContributivoPreruolo"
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
        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteAnniPrecedentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteAnniPrecedenti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContrRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContrRivalutato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpRetrAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRetrAnnoCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPerc18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPerc18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpRetrAnnoCorrenteCon18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRetrAnnoCorrenteCon18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AliquotaContribuzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquotaContribuzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteContrAnnoCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteContrAnnoCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MontanteCompRivalutatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontanteCompRivalutato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MontanteContributivoPreruoloRow
            Get
                Return CType(Me.Rows(index),MontanteContributivoPreruoloRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoPreruoloRowChanging As MontanteContributivoPreruoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoPreruoloRowChanged As MontanteContributivoPreruoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoPreruoloRowDeleting As MontanteContributivoPreruoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoPreruoloRowDeleted As MontanteContributivoPreruoloRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMontanteContributivoPreruoloRow(ByVal row As MontanteContributivoPreruoloRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMontanteContributivoPreruoloRow( _
                    ByVal Indice As Short,  _
                    ByVal Anno As Short,  _
                    ByVal Mesi As Short,  _
                    ByVal MontanteAnniPrecedenti As Decimal,  _
                    ByVal PIL As Single,  _
                    ByVal MontanteContrRivalutato As Decimal,  _
                    ByVal ImpRetrAnnoCorrente As Decimal,  _
                    ByVal ImpPerc18 As Decimal,  _
                    ByVal ImpRetrAnnoCorrenteCon18 As Decimal,  _
                    ByVal AliquotaContribuzione As Single,  _
                    ByVal MontanteContrAnnoCorrente As Decimal,  _
                    ByVal MontanteCompRivalutato As Decimal) As MontanteContributivoPreruoloRow
            Dim rowMontanteContributivoPreruoloRow As MontanteContributivoPreruoloRow = CType(Me.NewRow,MontanteContributivoPreruoloRow)
            Dim columnValuesArray() As Object = New Object() {Indice, Anno, Mesi, MontanteAnniPrecedenti, PIL, MontanteContrRivalutato, ImpRetrAnnoCorrente, ImpPerc18, ImpRetrAnnoCorrenteCon18, AliquotaContribuzione, MontanteContrAnnoCorrente, MontanteCompRivalutato}
            rowMontanteContributivoPreruoloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontanteContributivoPreruoloRow)
            Return rowMontanteContributivoPreruoloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MontanteContributivoPreruoloDataTable = CType(MyBase.Clone,MontanteContributivoPreruoloDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MontanteContributivoPreruoloDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIndice = MyBase.Columns("Indice")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnMesi = MyBase.Columns("Mesi")
            Me.columnMontanteAnniPrecedenti = MyBase.Columns("MontanteAnniPrecedenti")
            Me.columnPIL = MyBase.Columns("PIL")
            Me.columnMontanteContrRivalutato = MyBase.Columns("MontanteContrRivalutato")
            Me.columnImpRetrAnnoCorrente = MyBase.Columns("ImpRetrAnnoCorrente")
            Me.columnImpPerc18 = MyBase.Columns("ImpPerc18")
            Me.columnImpRetrAnnoCorrenteCon18 = MyBase.Columns("ImpRetrAnnoCorrenteCon18")
            Me.columnAliquotaContribuzione = MyBase.Columns("AliquotaContribuzione")
            Me.columnMontanteContrAnnoCorrente = MyBase.Columns("MontanteContrAnnoCorrente")
            Me.columnMontanteCompRivalutato = MyBase.Columns("MontanteCompRivalutato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnMesi = New Global.System.Data.DataColumn("Mesi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesi)
            Me.columnMontanteAnniPrecedenti = New Global.System.Data.DataColumn("MontanteAnniPrecedenti", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteAnniPrecedenti)
            Me.columnPIL = New Global.System.Data.DataColumn("PIL", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPIL)
            Me.columnMontanteContrRivalutato = New Global.System.Data.DataColumn("MontanteContrRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContrRivalutato)
            Me.columnImpRetrAnnoCorrente = New Global.System.Data.DataColumn("ImpRetrAnnoCorrente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRetrAnnoCorrente)
            Me.columnImpPerc18 = New Global.System.Data.DataColumn("ImpPerc18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPerc18)
            Me.columnImpRetrAnnoCorrenteCon18 = New Global.System.Data.DataColumn("ImpRetrAnnoCorrenteCon18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpRetrAnnoCorrenteCon18)
            Me.columnAliquotaContribuzione = New Global.System.Data.DataColumn("AliquotaContribuzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquotaContribuzione)
            Me.columnMontanteContrAnnoCorrente = New Global.System.Data.DataColumn("MontanteContrAnnoCorrente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContrAnnoCorrente)
            Me.columnMontanteCompRivalutato = New Global.System.Data.DataColumn("MontanteCompRivalutato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteCompRivalutato)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMontanteContributivoPreruoloRow() As MontanteContributivoPreruoloRow
            Return CType(Me.NewRow,MontanteContributivoPreruoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MontanteContributivoPreruoloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MontanteContributivoPreruoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MontanteContributivoPreruoloRowChanged(Me, New MontanteContributivoPreruoloRowChangeEvent(CType(e.Row,MontanteContributivoPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MontanteContributivoPreruoloRowChanging(Me, New MontanteContributivoPreruoloRowChangeEvent(CType(e.Row,MontanteContributivoPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MontanteContributivoPreruoloRowDeleted(Me, New MontanteContributivoPreruoloRowChangeEvent(CType(e.Row,MontanteContributivoPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MontanteContributivoPreruoloRowDeleting(Me, New MontanteContributivoPreruoloRowChangeEvent(CType(e.Row,MontanteContributivoPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMontanteContributivoPreruoloRow(ByVal row As MontanteContributivoPreruoloRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "MontanteContributivoPreruoloDataTable"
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
    Partial Public Class MontanteContributivoFigurativoInabilitaDataTable
        Inherits Global.System.Data.TypedTableBase(Of MontanteContributivoFigurativoInabilitaRow)
        
        Private columnAnnoRif As Global.System.Data.DataColumn
        
        Private columnRetribuzioneMedia As Global.System.Data.DataColumn
        
        Private columnIndice As Global.System.Data.DataColumn
        
        Private columnGiorniRiferimento As Global.System.Data.DataColumn
        
        Private columnContribuzioneTeorica As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MontanteContributivoFigurativoInabilita"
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
        Public ReadOnly Property AnnoRifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoRif
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RetribuzioneMediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetribuzioneMedia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property GiorniRiferimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiorniRiferimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContribuzioneTeoricaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContribuzioneTeorica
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MontanteContributivoFigurativoInabilitaRow
            Get
                Return CType(Me.Rows(index),MontanteContributivoFigurativoInabilitaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoFigurativoInabilitaRowChanging As MontanteContributivoFigurativoInabilitaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoFigurativoInabilitaRowChanged As MontanteContributivoFigurativoInabilitaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoFigurativoInabilitaRowDeleting As MontanteContributivoFigurativoInabilitaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontanteContributivoFigurativoInabilitaRowDeleted As MontanteContributivoFigurativoInabilitaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMontanteContributivoFigurativoInabilitaRow(ByVal row As MontanteContributivoFigurativoInabilitaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMontanteContributivoFigurativoInabilitaRow( _
                    ByVal AnnoRif As Short,  _
                    ByVal RetribuzioneMedia As Decimal,  _
                    ByVal Indice As Single,  _
                    ByVal GiorniRiferimento As Short,  _
                    ByVal ContribuzioneTeorica As Decimal) As MontanteContributivoFigurativoInabilitaRow
            Dim rowMontanteContributivoFigurativoInabilitaRow As MontanteContributivoFigurativoInabilitaRow = CType(Me.NewRow,MontanteContributivoFigurativoInabilitaRow)
            Dim columnValuesArray() As Object = New Object() {AnnoRif, RetribuzioneMedia, Indice, GiorniRiferimento, ContribuzioneTeorica}
            rowMontanteContributivoFigurativoInabilitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontanteContributivoFigurativoInabilitaRow)
            Return rowMontanteContributivoFigurativoInabilitaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MontanteContributivoFigurativoInabilitaDataTable = CType(MyBase.Clone,MontanteContributivoFigurativoInabilitaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MontanteContributivoFigurativoInabilitaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnnoRif = MyBase.Columns("AnnoRif")
            Me.columnRetribuzioneMedia = MyBase.Columns("RetribuzioneMedia")
            Me.columnIndice = MyBase.Columns("Indice")
            Me.columnGiorniRiferimento = MyBase.Columns("GiorniRiferimento")
            Me.columnContribuzioneTeorica = MyBase.Columns("ContribuzioneTeorica")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnnoRif = New Global.System.Data.DataColumn("AnnoRif", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoRif)
            Me.columnRetribuzioneMedia = New Global.System.Data.DataColumn("RetribuzioneMedia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetribuzioneMedia)
            Me.columnIndice = New Global.System.Data.DataColumn("Indice", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice)
            Me.columnGiorniRiferimento = New Global.System.Data.DataColumn("GiorniRiferimento", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiorniRiferimento)
            Me.columnContribuzioneTeorica = New Global.System.Data.DataColumn("ContribuzioneTeorica", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContribuzioneTeorica)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewMontanteContributivoFigurativoInabilitaRow() As MontanteContributivoFigurativoInabilitaRow
            Return CType(Me.NewRow,MontanteContributivoFigurativoInabilitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MontanteContributivoFigurativoInabilitaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MontanteContributivoFigurativoInabilitaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MontanteContributivoFigurativoInabilitaRowChanged(Me, New MontanteContributivoFigurativoInabilitaRowChangeEvent(CType(e.Row,MontanteContributivoFigurativoInabilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MontanteContributivoFigurativoInabilitaRowChanging(Me, New MontanteContributivoFigurativoInabilitaRowChangeEvent(CType(e.Row,MontanteContributivoFigurativoInabilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MontanteContributivoFigurativoInabilitaRowDeleted(Me, New MontanteContributivoFigurativoInabilitaRowChangeEvent(CType(e.Row,MontanteContributivoFigurativoInabilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MontanteContributivoFigurativoInabilitaRowDeleting(Me, New MontanteContributivoFigurativoInabilitaRowChangeEvent(CType(e.Row,MontanteContributivoFigurativoInabilitaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMontanteContributivoFigurativoInabilitaRow(ByVal row As MontanteContributivoFigurativoInabilitaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "MontanteContributivoFigurativoInabilitaDataTable"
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
    Partial Public Class RiepilogoPensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoPensioneRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RiepilogoPensione"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiepilogoPensioneRow
            Get
                Return CType(Me.Rows(index),RiepilogoPensioneRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoPensioneRowChanging As RiepilogoPensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoPensioneRowChanged As RiepilogoPensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoPensioneRowDeleting As RiepilogoPensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoPensioneRowDeleted As RiepilogoPensioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRiepilogoPensioneRow(ByVal row As RiepilogoPensioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddRiepilogoPensioneRow() As RiepilogoPensioneRow
            Dim rowRiepilogoPensioneRow As RiepilogoPensioneRow = CType(Me.NewRow,RiepilogoPensioneRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowRiepilogoPensioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRiepilogoPensioneRow)
            Return rowRiepilogoPensioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RiepilogoPensioneDataTable = CType(MyBase.Clone,RiepilogoPensioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RiepilogoPensioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewRiepilogoPensioneRow() As RiepilogoPensioneRow
            Return CType(Me.NewRow,RiepilogoPensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RiepilogoPensioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RiepilogoPensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RiepilogoPensioneRowChanged(Me, New RiepilogoPensioneRowChangeEvent(CType(e.Row,RiepilogoPensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RiepilogoPensioneRowChanging(Me, New RiepilogoPensioneRowChangeEvent(CType(e.Row,RiepilogoPensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RiepilogoPensioneRowDeleted(Me, New RiepilogoPensioneRowChangeEvent(CType(e.Row,RiepilogoPensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RiepilogoPensioneRowDeleting(Me, New RiepilogoPensioneRowChangeEvent(CType(e.Row,RiepilogoPensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveRiepilogoPensioneRow(ByVal row As RiepilogoPensioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsPensione = New DtsPensione()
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
            attribute2.FixedValue = "RiepilogoPensioneDataTable"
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
    
    Partial Public Class PensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefSuPens() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.IrpefSuPensColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefSuPens' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.IrpefSuPensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefRegionale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.IrpefRegionaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefRegionale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.IrpefRegionaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IrpefLordo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.IrpefLordoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IrpefLordo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.IrpefLordoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneNetta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensioneNettaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneNetta' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensioneNettaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipRif92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipRif92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipRif92' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipRif92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercStip92() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercStip92Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercStip92' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercStip92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipFinale92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipFinale92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipFinale92' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipFinale92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipMedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipMedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipMedio' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercMedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercMedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercMedio' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipMedioFinale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.StipMedioFinaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipMedioFinale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.StipMedioFinaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercIIS() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercIISColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercIIS' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercStipTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercStipTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercStipTotale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercStipTotaleColumn) = value
            End Set
        End Property
        
    End Class
    
    Partial Public Class BakPensioneIndapRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBakPensioneIndap = CType(Me.Table,BakPensioneIndapDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCalcolo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.DataCalcoloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcolo' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.DataCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBasePensionabile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpBasePensionabileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBasePensionabile' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpBasePensionabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensionePrivilegiata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensionePrivilegiataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensionePrivilegiata' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensionePrivilegiataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBasePensionabile80() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpBasePensionabile80Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBasePensionabile80' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpBasePensionabile80Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBasePartTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpBasePartTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBasePartTime' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpBasePartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazPartTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpDetrazPartTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazPartTime' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpDetrazPartTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseOrfani() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpBaseOrfaniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseOrfani' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpBaseOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpAggiuntaOrfani() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpAggiuntaOrfaniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpAggiuntaOrfani' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpAggiuntaOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoDetrazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.TipoDetrazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDetrazioni' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.TipoDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpBaseDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseDetrazioni' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpBaseDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazioni' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseLegge95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpBaseLegge95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseLegge95' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpBaseLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazLegge95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpDetrazLegge95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazLegge95' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpDetrazLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneTotaleRidotta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.ImpPensioneTotaleRidottaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneTotaleRidotta' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.ImpPensioneTotaleRidottaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipRif92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipRif92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipRif92' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipRif92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercStip92() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercStip92Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercStip92' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercStip92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipFinale92() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipFinale92Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipFinale92' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipFinale92Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipMedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipMedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipMedio' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercMedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercMedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercMedio' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipMedioFinale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.StipMedioFinaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipMedioFinale' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.StipMedioFinaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercIIS() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercIISColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercIIS' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercStipTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PercStipTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercStipTotale' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PercStipTotaleColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IndiciIstatRow
        Inherits Global.System.Data.DataRow
        
        Private tableIndiciIstat As IndiciIstatDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIndiciIstat = CType(Me.Table,IndiciIstatDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableIndiciIstat.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'IndiciIstat' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndiciIstat.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IndiceTrovato() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndiciIstat.IndiceTrovatoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndiceTrovato' nella tabella 'IndiciIstat' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndiciIstat.IndiceTrovatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IndiceFinale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndiciIstat.IndiceFinaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndiceFinale' nella tabella 'IndiciIstat' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndiciIstat.IndiceFinaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IndiceAnno() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndiciIstat.IndiceAnnoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndiceAnno' nella tabella 'IndiciIstat' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndiciIstat.IndiceAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Coefficiente() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIndiciIstat.CoefficienteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Coefficiente' nella tabella 'IndiciIstat' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIndiciIstat.CoefficienteColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class StipendioMedioRow
        Inherits Global.System.Data.DataRow
        
        Private tableStipendioMedio As StipendioMedioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStipendioMedio = CType(Me.Table,StipendioMedioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiComplessivi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.MesiComplessiviColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiComplessivi' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.MesiComplessiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoComplessivoTecnico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.ImportoComplessivoTecnicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoComplessivoTecnico' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.ImportoComplessivoTecnicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoMedio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.ImportoMedioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoMedio' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.ImportoMedioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpMed18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.ImpMed18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpMed18' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.ImpMed18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleCon18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.TotaleCon18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleCon18' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.TotaleCon18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpAgg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStipendioMedio.ImpAggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpAgg' nella tabella 'StipendioMedio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStipendioMedio.ImpAggColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ImportiStipendiMediRow
        Inherits Global.System.Data.DataRow
        
        Private tableImportiStipendiMedi As ImportiStipendiMediDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportiStipendiMedi = CType(Me.Table,ImportiStipendiMediDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloMedia() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.TipoCalcoloMediaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloMedia' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.TipoCalcoloMediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroMesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.NumeroMesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroMesi' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.NumeroMesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioAnno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.StipendioAnnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioAnno' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.StipendioAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Imp18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.Imp18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imp18' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.Imp18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioCon18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.StipendioCon18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioCon18' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.StipendioCon18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.IISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IIS' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.IISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleAnnoCon18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.TotaleAnnoCon18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleAnnoCon18' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.TotaleAnnoCon18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PuntoPerAnni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.PuntoPerAnniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PuntoPerAnni' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.PuntoPerAnniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IndiceIstatIniziale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.IndiceIstatInizialeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndiceIstatIniziale' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.IndiceIstatInizialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IndiceIstatAnno() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.IndiceIstatAnnoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndiceIstatAnno' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.IndiceIstatAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CoefRivalutazione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.CoefRivalutazioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CoefRivalutazione' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.CoefRivalutazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.StipendioRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioRivalutato' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.StipendioRivalutatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioTecnico() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMedi.StipendioTecnicoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioTecnico' nella tabella 'ImportiStipendiMedi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMedi.StipendioTecnicoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MontanteContributivoRow
        Inherits Global.System.Data.DataRow
        
        Private tableMontanteContributivo As MontanteContributivoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontanteContributivo = CType(Me.Table,MontanteContributivoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Indice() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.IndiceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indice' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.IndiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mesi' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteAnniPrecedenti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.MontanteAnniPrecedentiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteAnniPrecedenti' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.MontanteAnniPrecedentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.PILColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PIL' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.PILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContrRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.MontanteContrRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContrRivalutato' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.MontanteContrRivalutatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRetrAnnoCorrente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.ImpRetrAnnoCorrenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRetrAnnoCorrente' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.ImpRetrAnnoCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPerc18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.ImpPerc18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPerc18' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.ImpPerc18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRetrAnnoCorrenteCon18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.ImpRetrAnnoCorrenteCon18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRetrAnnoCorrenteCon18' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.ImpRetrAnnoCorrenteCon18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AliquotaContribuzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.AliquotaContribuzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaContribuzione' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.AliquotaContribuzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContrAnnoCorrente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.MontanteContrAnnoCorrenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContrAnnoCorrente' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.MontanteContrAnnoCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteCompRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivo.MontanteCompRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteCompRivalutato' nella tabella 'MontanteContributivo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivo.MontanteCompRivalutatoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MontanteContriButivoFigurativo95Row
        Inherits Global.System.Data.DataRow
        
        Private tableMontanteContriButivoFigurativo95 As MontanteContriButivoFigurativo95DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontanteContriButivoFigurativo95 = CType(Me.Table,MontanteContriButivoFigurativo95DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteAnniPrecedenti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.MontanteAnniPrecedentiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteAnniPrecedenti' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.MontanteAnniPrecedentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.PILColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PIL' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.PILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContrRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.MontanteContrRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContrRivalutato' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.MontanteContrRivalutatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRetrAnnoCorrente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.ImpRetrAnnoCorrenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRetrAnnoCorrente' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.ImpRetrAnnoCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroGiorni() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.NumeroGiorniColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroGiorni' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.NumeroGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AliquotaContribuzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.AliquotaContribuzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaContribuzione' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.AliquotaContribuzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContrAnnoCorrente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.MontanteContrAnnoCorrenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContrAnnoCorrente' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.MontanteContrAnnoCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteCompRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContriButivoFigurativo95.MontanteCompRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteCompRivalutato' nella tabella 'MontanteContriButivoFigurativo95' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContriButivoFigurativo95.MontanteCompRivalutatoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MontanteContributivoPreruoloRow
        Inherits Global.System.Data.DataRow
        
        Private tableMontanteContributivoPreruolo As MontanteContributivoPreruoloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontanteContributivoPreruolo = CType(Me.Table,MontanteContributivoPreruoloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Indice() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.IndiceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indice' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.IndiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.AnnoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Anno' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mesi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.MesiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mesi' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.MesiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteAnniPrecedenti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.MontanteAnniPrecedentiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteAnniPrecedenti' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.MontanteAnniPrecedentiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PIL() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.PILColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PIL' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.PILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContrRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.MontanteContrRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContrRivalutato' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.MontanteContrRivalutatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRetrAnnoCorrente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.ImpRetrAnnoCorrenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRetrAnnoCorrente' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.ImpRetrAnnoCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPerc18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.ImpPerc18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPerc18' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.ImpPerc18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpRetrAnnoCorrenteCon18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.ImpRetrAnnoCorrenteCon18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpRetrAnnoCorrenteCon18' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.ImpRetrAnnoCorrenteCon18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AliquotaContribuzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.AliquotaContribuzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AliquotaContribuzione' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.AliquotaContribuzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteContrAnnoCorrente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.MontanteContrAnnoCorrenteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteContrAnnoCorrente' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.MontanteContrAnnoCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MontanteCompRivalutato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoPreruolo.MontanteCompRivalutatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MontanteCompRivalutato' nella tabella 'MontanteContributivoPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoPreruolo.MontanteCompRivalutatoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MontanteContributivoFigurativoInabilitaRow
        Inherits Global.System.Data.DataRow
        
        Private tableMontanteContributivoFigurativoInabilita As MontanteContributivoFigurativoInabilitaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontanteContributivoFigurativoInabilita = CType(Me.Table,MontanteContributivoFigurativoInabilitaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoRif() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoFigurativoInabilita.AnnoRifColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoRif' nella tabella 'MontanteContributivoFigurativoInabilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoFigurativoInabilita.AnnoRifColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetribuzioneMedia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoFigurativoInabilita.RetribuzioneMediaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RetribuzioneMedia' nella tabella 'MontanteContributivoFigurativoInabilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoFigurativoInabilita.RetribuzioneMediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Indice() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoFigurativoInabilita.IndiceColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indice' nella tabella 'MontanteContributivoFigurativoInabilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoFigurativoInabilita.IndiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property GiorniRiferimento() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoFigurativoInabilita.GiorniRiferimentoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'GiorniRiferimento' nella tabella 'MontanteContributivoFigurativoInabilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoFigurativoInabilita.GiorniRiferimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContribuzioneTeorica() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMontanteContributivoFigurativoInabilita.ContribuzioneTeoricaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContribuzioneTeorica' nella tabella 'MontanteContributivoFigurativoInabilita' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMontanteContributivoFigurativoInabilita.ContribuzioneTeoricaColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RiepilogoPensioneRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiepilogoPensione As RiepilogoPensioneDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiepilogoPensione = CType(Me.Table,RiepilogoPensioneDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class PensioneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PensioneRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As PensioneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As PensioneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class BakPensioneIndapRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BakPensioneIndapRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As BakPensioneIndapRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As BakPensioneIndapRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class IndiciIstatRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As IndiciIstatRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As IndiciIstatRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As IndiciIstatRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class StipendioMedioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StipendioMedioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As StipendioMedioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As StipendioMedioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class ImportiStipendiMediRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ImportiStipendiMediRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ImportiStipendiMediRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ImportiStipendiMediRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class MontanteContributivoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MontanteContributivoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As MontanteContributivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As MontanteContributivoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class MontanteContriButivoFigurativo95RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MontanteContriButivoFigurativo95Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As MontanteContriButivoFigurativo95Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As MontanteContriButivoFigurativo95Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class MontanteContributivoPreruoloRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MontanteContributivoPreruoloRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As MontanteContributivoPreruoloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As MontanteContributivoPreruoloRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class MontanteContributivoFigurativoInabilitaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MontanteContributivoFigurativoInabilitaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As MontanteContributivoFigurativoInabilitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As MontanteContributivoFigurativoInabilitaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class RiepilogoPensioneRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RiepilogoPensioneRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As RiepilogoPensioneRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As RiepilogoPensioneRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
End Class
