'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("zzDtsprova"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class zzDtsprova
    Inherits Global.System.Data.DataSet
    
    Private tableMontanteContributivo As MontanteContributivoDataTable
    
    Private tableMontanteContriButivoFigurativo95 As MontanteContriButivoFigurativo95DataTable
    
    Private tableImportiStipendiMedi As ImportiStipendiMediDataTable
    
    Private tableCompensiMensiliTotali As CompensiMensiliTotaliDataTable
    
    Private tableCompensiMensiliDirigenti As CompensiMensiliDirigentiDataTable
    
    Private tableImpStipMensPreruolo1 As ImpStipMensPreruolo1DataTable
    
    Private tableRiepilogoImportiStipendi1 As RiepilogoImportiStipendi1DataTable
    
    Private tableMontantePensioneFigurativo As MontantePensioneFigurativoDataTable
    
    Private tablePensione As PensioneDataTable
    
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
            If (Not (ds.Tables("MontanteContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoDataTable(ds.Tables("MontanteContributivo")))
            End If
            If (Not (ds.Tables("MontanteContriButivoFigurativo95")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContriButivoFigurativo95DataTable(ds.Tables("MontanteContriButivoFigurativo95")))
            End If
            If (Not (ds.Tables("ImportiStipendiMedi")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMediDataTable(ds.Tables("ImportiStipendiMedi")))
            End If
            If (Not (ds.Tables("CompensiMensiliTotali")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiMensiliTotaliDataTable(ds.Tables("CompensiMensiliTotali")))
            End If
            If (Not (ds.Tables("CompensiMensiliDirigenti")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiMensiliDirigentiDataTable(ds.Tables("CompensiMensiliDirigenti")))
            End If
            If (Not (ds.Tables("ImpStipMensPreruolo1")) Is Nothing) Then
                MyBase.Tables.Add(New ImpStipMensPreruolo1DataTable(ds.Tables("ImpStipMensPreruolo1")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi1")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendi1DataTable(ds.Tables("RiepilogoImportiStipendi1")))
            End If
            If (Not (ds.Tables("MontantePensioneFigurativo")) Is Nothing) Then
                MyBase.Tables.Add(New MontantePensioneFigurativoDataTable(ds.Tables("MontantePensioneFigurativo")))
            End If
            If (Not (ds.Tables("Pensione")) Is Nothing) Then
                MyBase.Tables.Add(New PensioneDataTable(ds.Tables("Pensione")))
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
    Public ReadOnly Property ImportiStipendiMedi() As ImportiStipendiMediDataTable
        Get
            Return Me.tableImportiStipendiMedi
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompensiMensiliTotali() As CompensiMensiliTotaliDataTable
        Get
            Return Me.tableCompensiMensiliTotali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompensiMensiliDirigenti() As CompensiMensiliDirigentiDataTable
        Get
            Return Me.tableCompensiMensiliDirigenti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImpStipMensPreruolo1() As ImpStipMensPreruolo1DataTable
        Get
            Return Me.tableImpStipMensPreruolo1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RiepilogoImportiStipendi1() As RiepilogoImportiStipendi1DataTable
        Get
            Return Me.tableRiepilogoImportiStipendi1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MontantePensioneFigurativo() As MontantePensioneFigurativoDataTable
        Get
            Return Me.tableMontantePensioneFigurativo
        End Get
    End Property
    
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
        Dim cln As zzDtsprova = CType(MyBase.Clone,zzDtsprova)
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
            If (Not (ds.Tables("MontanteContributivo")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContributivoDataTable(ds.Tables("MontanteContributivo")))
            End If
            If (Not (ds.Tables("MontanteContriButivoFigurativo95")) Is Nothing) Then
                MyBase.Tables.Add(New MontanteContriButivoFigurativo95DataTable(ds.Tables("MontanteContriButivoFigurativo95")))
            End If
            If (Not (ds.Tables("ImportiStipendiMedi")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMediDataTable(ds.Tables("ImportiStipendiMedi")))
            End If
            If (Not (ds.Tables("CompensiMensiliTotali")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiMensiliTotaliDataTable(ds.Tables("CompensiMensiliTotali")))
            End If
            If (Not (ds.Tables("CompensiMensiliDirigenti")) Is Nothing) Then
                MyBase.Tables.Add(New CompensiMensiliDirigentiDataTable(ds.Tables("CompensiMensiliDirigenti")))
            End If
            If (Not (ds.Tables("ImpStipMensPreruolo1")) Is Nothing) Then
                MyBase.Tables.Add(New ImpStipMensPreruolo1DataTable(ds.Tables("ImpStipMensPreruolo1")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi1")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendi1DataTable(ds.Tables("RiepilogoImportiStipendi1")))
            End If
            If (Not (ds.Tables("MontantePensioneFigurativo")) Is Nothing) Then
                MyBase.Tables.Add(New MontantePensioneFigurativoDataTable(ds.Tables("MontantePensioneFigurativo")))
            End If
            If (Not (ds.Tables("Pensione")) Is Nothing) Then
                MyBase.Tables.Add(New PensioneDataTable(ds.Tables("Pensione")))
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
        Me.tableImportiStipendiMedi = CType(MyBase.Tables("ImportiStipendiMedi"),ImportiStipendiMediDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportiStipendiMedi) Is Nothing) Then
                Me.tableImportiStipendiMedi.InitVars
            End If
        End If
        Me.tableCompensiMensiliTotali = CType(MyBase.Tables("CompensiMensiliTotali"),CompensiMensiliTotaliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompensiMensiliTotali) Is Nothing) Then
                Me.tableCompensiMensiliTotali.InitVars
            End If
        End If
        Me.tableCompensiMensiliDirigenti = CType(MyBase.Tables("CompensiMensiliDirigenti"),CompensiMensiliDirigentiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompensiMensiliDirigenti) Is Nothing) Then
                Me.tableCompensiMensiliDirigenti.InitVars
            End If
        End If
        Me.tableImpStipMensPreruolo1 = CType(MyBase.Tables("ImpStipMensPreruolo1"),ImpStipMensPreruolo1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableImpStipMensPreruolo1) Is Nothing) Then
                Me.tableImpStipMensPreruolo1.InitVars
            End If
        End If
        Me.tableRiepilogoImportiStipendi1 = CType(MyBase.Tables("RiepilogoImportiStipendi1"),RiepilogoImportiStipendi1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiepilogoImportiStipendi1) Is Nothing) Then
                Me.tableRiepilogoImportiStipendi1.InitVars
            End If
        End If
        Me.tableMontantePensioneFigurativo = CType(MyBase.Tables("MontantePensioneFigurativo"),MontantePensioneFigurativoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMontantePensioneFigurativo) Is Nothing) Then
                Me.tableMontantePensioneFigurativo.InitVars
            End If
        End If
        Me.tablePensione = CType(MyBase.Tables("Pensione"),PensioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePensione) Is Nothing) Then
                Me.tablePensione.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "zzDtsprova"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/zzDtsprova.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMontanteContributivo = New MontanteContributivoDataTable()
        MyBase.Tables.Add(Me.tableMontanteContributivo)
        Me.tableMontanteContriButivoFigurativo95 = New MontanteContriButivoFigurativo95DataTable()
        MyBase.Tables.Add(Me.tableMontanteContriButivoFigurativo95)
        Me.tableImportiStipendiMedi = New ImportiStipendiMediDataTable()
        MyBase.Tables.Add(Me.tableImportiStipendiMedi)
        Me.tableCompensiMensiliTotali = New CompensiMensiliTotaliDataTable(false)
        MyBase.Tables.Add(Me.tableCompensiMensiliTotali)
        Me.tableCompensiMensiliDirigenti = New CompensiMensiliDirigentiDataTable(false)
        MyBase.Tables.Add(Me.tableCompensiMensiliDirigenti)
        Me.tableImpStipMensPreruolo1 = New ImpStipMensPreruolo1DataTable(false)
        MyBase.Tables.Add(Me.tableImpStipMensPreruolo1)
        Me.tableRiepilogoImportiStipendi1 = New RiepilogoImportiStipendi1DataTable(false)
        MyBase.Tables.Add(Me.tableRiepilogoImportiStipendi1)
        Me.tableMontantePensioneFigurativo = New MontantePensioneFigurativoDataTable()
        MyBase.Tables.Add(Me.tableMontantePensioneFigurativo)
        Me.tablePensione = New PensioneDataTable(false)
        MyBase.Tables.Add(Me.tablePensione)
    End Sub
    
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
    Private Function ShouldSerializeImportiStipendiMedi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCompensiMensiliTotali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeCompensiMensiliDirigenti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImpStipMensPreruolo1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRiepilogoImportiStipendi1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeMontantePensioneFigurativo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePensione() As Boolean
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
        Dim ds As zzDtsprova = New zzDtsprova()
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
        Me.CompensiMensiliTotali.TotaleStipendioColumn.Expression = "IsNull(Stipendio,0) + IsNull(IIS,0) + IsNull(AltriCompensi01,0) + IsNull(AltriCompensi02,0) + IsNull(CompensiAccessori,0)"
        Me.CompensiMensiliDirigenti.TotaleBaseColumn.Expression = "IsNull(StipendioBase,0) + IsNull(Vacanza,0)"
        Me.CompensiMensiliDirigenti.Totale_AltriCompensiColumn.Expression = "IsNull(RetribuzionePosizione_Fissa,0) + IsNull(RetribuzionePosizione_Variabile,0) + IsNull(RetribuzioneRisultato,0) + IsNull(AdPersonam,0) + IsNull(AltreVoci_Stipendio,0)"
        Me.CompensiMensiliDirigenti.Totale_CompensiAccessoriColumn.Expression = "IsNull(CompensiAccessori,0) + IsNull(IndennitaReggenza,0) + IsNull(CompensiAccessori_Altri,0)"
        Me.CompensiMensiliDirigenti.Totale_ComplessivoColumn.Expression = "TotaleBase + IsNull(Contingenza,0) + Totale_AltriCompensi + Totale_CompensiAccessori"
        Me.ImpStipMensPreruolo1.TotaleColumn.Expression = "Stipendio+Vacanza+Aumento+Compenso_Ore_InPiu + AdPersonam"
        Me.ImpStipMensPreruolo1.CompensoAggiuntivoTotaleColumn.Expression = "CompensoAggiuntivo+Compenso_Ore_Aggiuntive"
        Me.ImpStipMensPreruolo1.TotaleComplessivoColumn.Expression = "Totale+CompensoAggiuntivoTotale+Contingenza"
        Me.ImpStipMensPreruolo1._18TotaleColumn.Expression = "Totale*0.18"
        Me.ImpStipMensPreruolo1.MaggioreColumn.Expression = "IIF( [18Totale] >  [CompensoAggiuntivoTotale], [18Totale], [CompensoAggiuntivoTotale]"& _ 
            ")"
        Me.ImpStipMensPreruolo1.TotaleEffettivoColumn.Expression = "(Stipendio+Vacanza+Aumento+ AdPersonam)*rapportoore+Compenso_Ore_InPiu"
        Me.ImpStipMensPreruolo1._18TotaleEffettivoColumn.Expression = "TotaleEffettivo*0.18"
        Me.ImpStipMensPreruolo1.CompensoAgg_Totale_EffettivoColumn.Expression = "CompensiAggiuntiviEffettivi+Compenso_Ore_Aggiuntive"
        Me.ImpStipMensPreruolo1.MaggioreEffettivoColumn.Expression = "IIF( [18TotaleEffettivo] >  [CompensoAgg_Totale_Effettivo], [18TotaleEffettivo], [Co"& _ 
            "mpensoAgg_Totale_Effettivo])"
        Me.RiepilogoImportiStipendi1.OreInPiuColumn.Expression = "   isNUll(Orefatte,0)-isNUll(Orecontratto,0) "
        Me.Pensione.StipendioRiferimentoQuotaAMensileColumn.Expression = "StipendioRiferimentoQuotaA/12"
        Me.Pensione.StipendioFinaleQuotaAMensileColumn.Expression = "StipendioFinaleQuotaA/12"
        Me.Pensione.StipendioMedioQuotaBMensileColumn.Expression = "StipendioMedioQuotaB/12"
        Me.Pensione.StipendioFinaleQuotaBMensileColumn.Expression = "StipendioFinaleQuotaB/12"
        Me.Pensione.ImpPensQuotaAMensileColumn.Expression = "ImpPensQuotaA/12"
        Me.Pensione.ImpPensQuotaBMensileColumn.Expression = "ImpPensQuotaB/12"
        Me.Pensione.ImpMontanteContributivoMensileColumn.Expression = "ImpMontanteContributivo/12"
        Me.Pensione.ImpPensContributivoMensileColumn.Expression = "ImpPensContributivo/12"
    End Sub
    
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
    Partial Public Class CompensiMensiliTotaliDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensiMensiliTotaliRow)
        
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnNumeroMese As Global.System.Data.DataColumn
        
        Private columnStipendio As Global.System.Data.DataColumn
        
        Private columnIIS As Global.System.Data.DataColumn
        
        Private columnAltriCompensi01 As Global.System.Data.DataColumn
        
        Private columnAltriCompensi02 As Global.System.Data.DataColumn
        
        Private columnCompensiAccessori As Global.System.Data.DataColumn
        
        Private columnValidoTuttoAnno As Global.System.Data.DataColumn
        
        Private columnCodiceValuta As Global.System.Data.DataColumn
        
        Private columnPercentualeIIS As Global.System.Data.DataColumn
        
        Private columnPercentualeAC01 As Global.System.Data.DataColumn
        
        Private columnPercentualeAC02 As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnTotaleStipendio As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "CompensiMensiliTotali"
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
        Public ReadOnly Property CodiceLavoratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceLavoratore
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
        Public ReadOnly Property NumeroMeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMese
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
        Public ReadOnly Property IISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AltriCompensi01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltriCompensi01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AltriCompensi02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltriCompensi02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensiAccessoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAccessori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ValidoTuttoAnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValidoTuttoAnno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodiceValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceValuta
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
        Public ReadOnly Property PercentualeAC01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeAC01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PercentualeAC02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentualeAC02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodiceMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleStipendio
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompensiMensiliTotaliRow
            Get
                Return CType(Me.Rows(index),CompensiMensiliTotaliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliTotaliRowChanging As CompensiMensiliTotaliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliTotaliRowChanged As CompensiMensiliTotaliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliTotaliRowDeleting As CompensiMensiliTotaliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliTotaliRowDeleted As CompensiMensiliTotaliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCompensiMensiliTotaliRow(ByVal row As CompensiMensiliTotaliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCompensiMensiliTotaliRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal Anno As Integer,  _
                    ByVal NumeroMese As Integer,  _
                    ByVal Stipendio As Decimal,  _
                    ByVal IIS As Decimal,  _
                    ByVal AltriCompensi01 As Decimal,  _
                    ByVal AltriCompensi02 As Decimal,  _
                    ByVal CompensiAccessori As Decimal,  _
                    ByVal ValidoTuttoAnno As Boolean,  _
                    ByVal CodiceValuta As String,  _
                    ByVal PercentualeIIS As Integer,  _
                    ByVal PercentualeAC01 As Integer,  _
                    ByVal PercentualeAC02 As Integer,  _
                    ByVal CodiceMotivazione As Integer,  _
                    ByVal TotaleStipendio As Decimal) As CompensiMensiliTotaliRow
            Dim rowCompensiMensiliTotaliRow As CompensiMensiliTotaliRow = CType(Me.NewRow,CompensiMensiliTotaliRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, Anno, NumeroMese, Stipendio, IIS, AltriCompensi01, AltriCompensi02, CompensiAccessori, ValidoTuttoAnno, CodiceValuta, PercentualeIIS, PercentualeAC01, PercentualeAC02, CodiceMotivazione, TotaleStipendio}
            rowCompensiMensiliTotaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensiMensiliTotaliRow)
            Return rowCompensiMensiliTotaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCompensiMensiliTotaliRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal Anno As Integer,  _
                    ByVal NumeroMese As Integer,  _
                    ByVal Stipendio As Decimal,  _
                    ByVal IIS As Decimal,  _
                    ByVal AltriCompensi01 As Decimal,  _
                    ByVal AltriCompensi02 As Decimal,  _
                    ByVal CompensiAccessori As Decimal,  _
                    ByVal ValidoTuttoAnno As Boolean,  _
                    ByVal CodiceValuta As String,  _
                    ByVal PercentualeIIS As Integer,  _
                    ByVal PercentualeAC01 As Integer,  _
                    ByVal PercentualeAC02 As Integer,  _
                    ByVal CodiceMotivazione As Integer) As CompensiMensiliTotaliRow
            Dim rowCompensiMensiliTotaliRow As CompensiMensiliTotaliRow = CType(Me.NewRow,CompensiMensiliTotaliRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, Anno, NumeroMese, Stipendio, IIS, AltriCompensi01, AltriCompensi02, CompensiAccessori, ValidoTuttoAnno, CodiceValuta, PercentualeIIS, PercentualeAC01, PercentualeAC02, CodiceMotivazione, Nothing}
            rowCompensiMensiliTotaliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensiMensiliTotaliRow)
            Return rowCompensiMensiliTotaliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceLavoratoreAnnoNumeroMese(ByVal CodiceLavoratore As String, ByVal Anno As Integer, ByVal NumeroMese As Integer) As CompensiMensiliTotaliRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, Anno, NumeroMese}),CompensiMensiliTotaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompensiMensiliTotaliDataTable = CType(MyBase.Clone,CompensiMensiliTotaliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompensiMensiliTotaliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnNumeroMese = MyBase.Columns("NumeroMese")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnIIS = MyBase.Columns("IIS")
            Me.columnAltriCompensi01 = MyBase.Columns("AltriCompensi01")
            Me.columnAltriCompensi02 = MyBase.Columns("AltriCompensi02")
            Me.columnCompensiAccessori = MyBase.Columns("CompensiAccessori")
            Me.columnValidoTuttoAnno = MyBase.Columns("ValidoTuttoAnno")
            Me.columnCodiceValuta = MyBase.Columns("CodiceValuta")
            Me.columnPercentualeIIS = MyBase.Columns("PercentualeIIS")
            Me.columnPercentualeAC01 = MyBase.Columns("PercentualeAC01")
            Me.columnPercentualeAC02 = MyBase.Columns("PercentualeAC02")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnTotaleStipendio = MyBase.Columns("TotaleStipendio")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnNumeroMese = New Global.System.Data.DataColumn("NumeroMese", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMese)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnIIS = New Global.System.Data.DataColumn("IIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIIS)
            Me.columnAltriCompensi01 = New Global.System.Data.DataColumn("AltriCompensi01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriCompensi01)
            Me.columnAltriCompensi02 = New Global.System.Data.DataColumn("AltriCompensi02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltriCompensi02)
            Me.columnCompensiAccessori = New Global.System.Data.DataColumn("CompensiAccessori", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAccessori)
            Me.columnValidoTuttoAnno = New Global.System.Data.DataColumn("ValidoTuttoAnno", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidoTuttoAnno)
            Me.columnCodiceValuta = New Global.System.Data.DataColumn("CodiceValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceValuta)
            Me.columnPercentualeIIS = New Global.System.Data.DataColumn("PercentualeIIS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeIIS)
            Me.columnPercentualeAC01 = New Global.System.Data.DataColumn("PercentualeAC01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeAC01)
            Me.columnPercentualeAC02 = New Global.System.Data.DataColumn("PercentualeAC02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeAC02)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnTotaleStipendio = New Global.System.Data.DataColumn("TotaleStipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleStipendio)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnAnno, Me.columnNumeroMese}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnAnno.AllowDBNull = false
            Me.columnNumeroMese.AllowDBNull = false
            Me.columnTotaleStipendio.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCompensiMensiliTotaliRow() As CompensiMensiliTotaliRow
            Return CType(Me.NewRow,CompensiMensiliTotaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompensiMensiliTotaliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompensiMensiliTotaliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleStipendioColumn.Expression = "IsNull(Stipendio,0) + IsNull(IIS,0) + IsNull(AltriCompensi01,0) + IsNull(AltriCompensi02,0) + IsNull(CompensiAccessori,0)"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompensiMensiliTotaliRowChanged(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompensiMensiliTotaliRowChanging(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompensiMensiliTotaliRowDeleted(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompensiMensiliTotaliRowDeleting(Me, New CompensiMensiliTotaliRowChangeEvent(CType(e.Row,CompensiMensiliTotaliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCompensiMensiliTotaliRow(ByVal row As CompensiMensiliTotaliRow)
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
            attribute2.FixedValue = "CompensiMensiliTotaliDataTable"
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
    Partial Public Class CompensiMensiliDirigentiDataTable
        Inherits Global.System.Data.TypedTableBase(Of CompensiMensiliDirigentiRow)
        
        Private columnCodiceLavoratore As Global.System.Data.DataColumn
        
        Private columnCodiceValuta As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnNumeroMese As Global.System.Data.DataColumn
        
        Private columnStipendioBase As Global.System.Data.DataColumn
        
        Private columnVacanza As Global.System.Data.DataColumn
        
        Private columnContingenza As Global.System.Data.DataColumn
        
        Private columnRetribuzionePosizione_Fissa As Global.System.Data.DataColumn
        
        Private columnRetribuzionePosizione_Variabile As Global.System.Data.DataColumn
        
        Private columnRetribuzioneRisultato As Global.System.Data.DataColumn
        
        Private columnAdPersonam As Global.System.Data.DataColumn
        
        Private columnAltreVoci_Stipendio As Global.System.Data.DataColumn
        
        Private columnCompensiAccessori As Global.System.Data.DataColumn
        
        Private columnIndennitaReggenza As Global.System.Data.DataColumn
        
        Private columnCompensiAccessori_Altri As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnTotaleBase As Global.System.Data.DataColumn
        
        Private columnTotale_AltriCompensi As Global.System.Data.DataColumn
        
        Private columnTotale_CompensiAccessori As Global.System.Data.DataColumn
        
        Private columnTotale_Complessivo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "CompensiMensiliDirigenti"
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
        Public ReadOnly Property CodiceLavoratoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceLavoratore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodiceValutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceValuta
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
        Public ReadOnly Property NumeroMeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroMese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VacanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacanza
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
        Public ReadOnly Property RetribuzionePosizione_FissaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetribuzionePosizione_Fissa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RetribuzionePosizione_VariabileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetribuzionePosizione_Variabile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RetribuzioneRisultatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetribuzioneRisultato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AdPersonamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersonam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AltreVoci_StipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAltreVoci_Stipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensiAccessoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAccessori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IndennitaReggenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndennitaReggenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensiAccessori_AltriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAccessori_Altri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodiceMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Totale_AltriCompensiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale_AltriCompensi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Totale_CompensiAccessoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale_CompensiAccessori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Totale_ComplessivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale_Complessivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CompensiMensiliDirigentiRow
            Get
                Return CType(Me.Rows(index),CompensiMensiliDirigentiRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliDirigentiRowChanging As CompensiMensiliDirigentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliDirigentiRowChanged As CompensiMensiliDirigentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliDirigentiRowDeleting As CompensiMensiliDirigentiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event CompensiMensiliDirigentiRowDeleted As CompensiMensiliDirigentiRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddCompensiMensiliDirigentiRow(ByVal row As CompensiMensiliDirigentiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCompensiMensiliDirigentiRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal CodiceValuta As String,  _
                    ByVal Anno As Integer,  _
                    ByVal NumeroMese As Integer,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal Vacanza As Decimal,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal RetribuzionePosizione_Fissa As Decimal,  _
                    ByVal RetribuzionePosizione_Variabile As Decimal,  _
                    ByVal RetribuzioneRisultato As Decimal,  _
                    ByVal AdPersonam As Decimal,  _
                    ByVal AltreVoci_Stipendio As Decimal,  _
                    ByVal CompensiAccessori As Decimal,  _
                    ByVal IndennitaReggenza As Decimal,  _
                    ByVal CompensiAccessori_Altri As Decimal,  _
                    ByVal CodiceMotivazione As Integer,  _
                    ByVal TotaleBase As Decimal,  _
                    ByVal Totale_AltriCompensi As Decimal,  _
                    ByVal Totale_CompensiAccessori As Decimal,  _
                    ByVal Totale_Complessivo As Decimal) As CompensiMensiliDirigentiRow
            Dim rowCompensiMensiliDirigentiRow As CompensiMensiliDirigentiRow = CType(Me.NewRow,CompensiMensiliDirigentiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, CodiceValuta, Anno, NumeroMese, StipendioBase, Vacanza, Contingenza, RetribuzionePosizione_Fissa, RetribuzionePosizione_Variabile, RetribuzioneRisultato, AdPersonam, AltreVoci_Stipendio, CompensiAccessori, IndennitaReggenza, CompensiAccessori_Altri, CodiceMotivazione, TotaleBase, Totale_AltriCompensi, Totale_CompensiAccessori, Totale_Complessivo}
            rowCompensiMensiliDirigentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensiMensiliDirigentiRow)
            Return rowCompensiMensiliDirigentiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddCompensiMensiliDirigentiRow( _
                    ByVal CodiceLavoratore As String,  _
                    ByVal CodiceValuta As String,  _
                    ByVal Anno As Integer,  _
                    ByVal NumeroMese As Integer,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal Vacanza As Decimal,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal RetribuzionePosizione_Fissa As Decimal,  _
                    ByVal RetribuzionePosizione_Variabile As Decimal,  _
                    ByVal RetribuzioneRisultato As Decimal,  _
                    ByVal AdPersonam As Decimal,  _
                    ByVal AltreVoci_Stipendio As Decimal,  _
                    ByVal CompensiAccessori As Decimal,  _
                    ByVal IndennitaReggenza As Decimal,  _
                    ByVal CompensiAccessori_Altri As Decimal,  _
                    ByVal CodiceMotivazione As Integer) As CompensiMensiliDirigentiRow
            Dim rowCompensiMensiliDirigentiRow As CompensiMensiliDirigentiRow = CType(Me.NewRow,CompensiMensiliDirigentiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceLavoratore, CodiceValuta, Anno, NumeroMese, StipendioBase, Vacanza, Contingenza, RetribuzionePosizione_Fissa, RetribuzionePosizione_Variabile, RetribuzioneRisultato, AdPersonam, AltreVoci_Stipendio, CompensiAccessori, IndennitaReggenza, CompensiAccessori_Altri, CodiceMotivazione, Nothing, Nothing, Nothing, Nothing}
            rowCompensiMensiliDirigentiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCompensiMensiliDirigentiRow)
            Return rowCompensiMensiliDirigentiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceLavoratoreAnnoNumeroMese(ByVal CodiceLavoratore As String, ByVal Anno As Integer, ByVal NumeroMese As Integer) As CompensiMensiliDirigentiRow
            Return CType(Me.Rows.Find(New Object() {CodiceLavoratore, Anno, NumeroMese}),CompensiMensiliDirigentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CompensiMensiliDirigentiDataTable = CType(MyBase.Clone,CompensiMensiliDirigentiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CompensiMensiliDirigentiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceLavoratore = MyBase.Columns("CodiceLavoratore")
            Me.columnCodiceValuta = MyBase.Columns("CodiceValuta")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnNumeroMese = MyBase.Columns("NumeroMese")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnVacanza = MyBase.Columns("Vacanza")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnRetribuzionePosizione_Fissa = MyBase.Columns("RetribuzionePosizione_Fissa")
            Me.columnRetribuzionePosizione_Variabile = MyBase.Columns("RetribuzionePosizione_Variabile")
            Me.columnRetribuzioneRisultato = MyBase.Columns("RetribuzioneRisultato")
            Me.columnAdPersonam = MyBase.Columns("AdPersonam")
            Me.columnAltreVoci_Stipendio = MyBase.Columns("AltreVoci_Stipendio")
            Me.columnCompensiAccessori = MyBase.Columns("CompensiAccessori")
            Me.columnIndennitaReggenza = MyBase.Columns("IndennitaReggenza")
            Me.columnCompensiAccessori_Altri = MyBase.Columns("CompensiAccessori_Altri")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnTotaleBase = MyBase.Columns("TotaleBase")
            Me.columnTotale_AltriCompensi = MyBase.Columns("Totale_AltriCompensi")
            Me.columnTotale_CompensiAccessori = MyBase.Columns("Totale_CompensiAccessori")
            Me.columnTotale_Complessivo = MyBase.Columns("Totale_Complessivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceLavoratore = New Global.System.Data.DataColumn("CodiceLavoratore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceLavoratore)
            Me.columnCodiceValuta = New Global.System.Data.DataColumn("CodiceValuta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceValuta)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnNumeroMese = New Global.System.Data.DataColumn("NumeroMese", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroMese)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnVacanza = New Global.System.Data.DataColumn("Vacanza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanza)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnRetribuzionePosizione_Fissa = New Global.System.Data.DataColumn("RetribuzionePosizione_Fissa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetribuzionePosizione_Fissa)
            Me.columnRetribuzionePosizione_Variabile = New Global.System.Data.DataColumn("RetribuzionePosizione_Variabile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetribuzionePosizione_Variabile)
            Me.columnRetribuzioneRisultato = New Global.System.Data.DataColumn("RetribuzioneRisultato", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetribuzioneRisultato)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnAltreVoci_Stipendio = New Global.System.Data.DataColumn("AltreVoci_Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAltreVoci_Stipendio)
            Me.columnCompensiAccessori = New Global.System.Data.DataColumn("CompensiAccessori", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAccessori)
            Me.columnIndennitaReggenza = New Global.System.Data.DataColumn("IndennitaReggenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndennitaReggenza)
            Me.columnCompensiAccessori_Altri = New Global.System.Data.DataColumn("CompensiAccessori_Altri", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAccessori_Altri)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnTotaleBase = New Global.System.Data.DataColumn("TotaleBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleBase)
            Me.columnTotale_AltriCompensi = New Global.System.Data.DataColumn("Totale_AltriCompensi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale_AltriCompensi)
            Me.columnTotale_CompensiAccessori = New Global.System.Data.DataColumn("Totale_CompensiAccessori", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale_CompensiAccessori)
            Me.columnTotale_Complessivo = New Global.System.Data.DataColumn("Totale_Complessivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale_Complessivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceLavoratore, Me.columnAnno, Me.columnNumeroMese}, true))
            Me.columnCodiceLavoratore.AllowDBNull = false
            Me.columnCodiceLavoratore.MaxLength = 7
            Me.columnAnno.AllowDBNull = false
            Me.columnNumeroMese.AllowDBNull = false
            Me.columnTotaleBase.ReadOnly = true
            Me.columnTotale_AltriCompensi.ReadOnly = true
            Me.columnTotale_CompensiAccessori.ReadOnly = true
            Me.columnTotale_Complessivo.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewCompensiMensiliDirigentiRow() As CompensiMensiliDirigentiRow
            Return CType(Me.NewRow,CompensiMensiliDirigentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CompensiMensiliDirigentiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CompensiMensiliDirigentiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleBaseColumn.Expression = "IsNull(StipendioBase,0) + IsNull(Vacanza,0)"
            Me.Totale_AltriCompensiColumn.Expression = "IsNull(RetribuzionePosizione_Fissa,0) + IsNull(RetribuzionePosizione_Variabile,0) + IsNull(RetribuzioneRisultato,0) + IsNull(AdPersonam,0) + IsNull(AltreVoci_Stipendio,0)"
            Me.Totale_CompensiAccessoriColumn.Expression = "IsNull(CompensiAccessori,0) + IsNull(IndennitaReggenza,0) + IsNull(CompensiAccessori_Altri,0)"
            Me.Totale_ComplessivoColumn.Expression = "TotaleBase + IsNull(Contingenza,0) + Totale_AltriCompensi + Totale_CompensiAccessori"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CompensiMensiliDirigentiRowChanged(Me, New CompensiMensiliDirigentiRowChangeEvent(CType(e.Row,CompensiMensiliDirigentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CompensiMensiliDirigentiRowChanging(Me, New CompensiMensiliDirigentiRowChangeEvent(CType(e.Row,CompensiMensiliDirigentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CompensiMensiliDirigentiRowDeleted(Me, New CompensiMensiliDirigentiRowChangeEvent(CType(e.Row,CompensiMensiliDirigentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CompensiMensiliDirigentiRowDeleting(Me, New CompensiMensiliDirigentiRowChangeEvent(CType(e.Row,CompensiMensiliDirigentiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveCompensiMensiliDirigentiRow(ByVal row As CompensiMensiliDirigentiRow)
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
            attribute2.FixedValue = "CompensiMensiliDirigentiDataTable"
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
    Partial Public Class ImpStipMensPreruolo1DataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpStipMensPreruolo1Row)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnMese As Global.System.Data.DataColumn
        
        Private columnRuolo As Global.System.Data.DataColumn
        
        Private columnOrarioMansione As Global.System.Data.DataColumn
        
        Private columnStipendioBase As Global.System.Data.DataColumn
        
        Private columnStipendio As Global.System.Data.DataColumn
        
        Private columnVacanza As Global.System.Data.DataColumn
        
        Private columnAumento As Global.System.Data.DataColumn
        
        Private columnAdPersonam As Global.System.Data.DataColumn
        
        Private columnCompenso_Ore_InPiu As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        Private columnContingenza As Global.System.Data.DataColumn
        
        Private columnCompensoAggiuntivo As Global.System.Data.DataColumn
        
        Private columnCompenso_Ore_Aggiuntive As Global.System.Data.DataColumn
        
        Private columnCompensoAggiuntivoTotale As Global.System.Data.DataColumn
        
        Private columnTotaleComplessivo As Global.System.Data.DataColumn
        
        Private column18Totale As Global.System.Data.DataColumn
        
        Private columnMaggiore As Global.System.Data.DataColumn
        
        Private columnOreFatte As Global.System.Data.DataColumn
        
        Private columnRapportoOre As Global.System.Data.DataColumn
        
        Private columnRapportoGiorni As Global.System.Data.DataColumn
        
        Private columnStipendioEffettivo As Global.System.Data.DataColumn
        
        Private columnContingenzaEffettiva As Global.System.Data.DataColumn
        
        Private columnCompensiAggiuntiviEffettivi As Global.System.Data.DataColumn
        
        Private columnTotaleEffettivo As Global.System.Data.DataColumn
        
        Private column18TotaleEffettivo As Global.System.Data.DataColumn
        
        Private columnCompensoAgg_Totale_Effettivo As Global.System.Data.DataColumn
        
        Private columnMaggioreEffettivo As Global.System.Data.DataColumn
        
        Private columnCompensoAggiuntivoEffettivo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "ImpStipMensPreruolo1"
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
        Public ReadOnly Property RuoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrarioMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrarioMansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioBase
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
        Public ReadOnly Property VacanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacanza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AdPersonamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersonam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Compenso_Ore_InPiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompenso_Ore_InPiu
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
        Public ReadOnly Property ContingenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContingenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensoAggiuntivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoAggiuntivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Compenso_Ore_AggiuntiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompenso_Ore_Aggiuntive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensoAggiuntivoTotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoAggiuntivoTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleComplessivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleComplessivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _18TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18Totale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaggioreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaggiore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OreFatteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreFatte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RapportoOreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RapportoGiorniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoGiorni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipendioEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioEffettivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ContingenzaEffettivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContingenzaEffettiva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensiAggiuntiviEffettiviColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensiAggiuntiviEffettivi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TotaleEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleEffettivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _18TotaleEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18TotaleEffettivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensoAgg_Totale_EffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoAgg_Totale_Effettivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MaggioreEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaggioreEffettivo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensoAggiuntivoEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoAggiuntivoEffettivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpStipMensPreruolo1Row
            Get
                Return CType(Me.Rows(index),ImpStipMensPreruolo1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruolo1RowChanging As ImpStipMensPreruolo1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruolo1RowChanged As ImpStipMensPreruolo1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruolo1RowDeleting As ImpStipMensPreruolo1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruolo1RowDeleted As ImpStipMensPreruolo1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddImpStipMensPreruolo1Row(ByVal row As ImpStipMensPreruolo1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImpStipMensPreruolo1Row( _
                    ByVal CodiceDipende As String,  _
                    ByVal Anno As Short,  _
                    ByVal Mese As Short,  _
                    ByVal Ruolo As Boolean,  _
                    ByVal OrarioMansione As Short,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal Stipendio As Decimal,  _
                    ByVal Vacanza As Decimal,  _
                    ByVal Aumento As Decimal,  _
                    ByVal AdPersonam As Decimal,  _
                    ByVal Compenso_Ore_InPiu As Decimal,  _
                    ByVal Totale As Single,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal CompensoAggiuntivo As Single,  _
                    ByVal Compenso_Ore_Aggiuntive As Decimal,  _
                    ByVal CompensoAggiuntivoTotale As Single,  _
                    ByVal TotaleComplessivo As Single,  _
                    ByVal _18Totale As Decimal,  _
                    ByVal Maggiore As Decimal,  _
                    ByVal OreFatte As Short,  _
                    ByVal RapportoOre As Single,  _
                    ByVal RapportoGiorni As Single,  _
                    ByVal StipendioEffettivo As Decimal,  _
                    ByVal ContingenzaEffettiva As Decimal,  _
                    ByVal CompensiAggiuntiviEffettivi As Decimal,  _
                    ByVal TotaleEffettivo As Decimal,  _
                    ByVal _18TotaleEffettivo As Decimal,  _
                    ByVal CompensoAgg_Totale_Effettivo As Single,  _
                    ByVal MaggioreEffettivo As Decimal,  _
                    ByVal CompensoAggiuntivoEffettivo As Decimal) As ImpStipMensPreruolo1Row
            Dim rowImpStipMensPreruolo1Row As ImpStipMensPreruolo1Row = CType(Me.NewRow,ImpStipMensPreruolo1Row)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Mese, Ruolo, OrarioMansione, StipendioBase, Stipendio, Vacanza, Aumento, AdPersonam, Compenso_Ore_InPiu, Totale, Contingenza, CompensoAggiuntivo, Compenso_Ore_Aggiuntive, CompensoAggiuntivoTotale, TotaleComplessivo, _18Totale, Maggiore, OreFatte, RapportoOre, RapportoGiorni, StipendioEffettivo, ContingenzaEffettiva, CompensiAggiuntiviEffettivi, TotaleEffettivo, _18TotaleEffettivo, CompensoAgg_Totale_Effettivo, MaggioreEffettivo, CompensoAggiuntivoEffettivo}
            rowImpStipMensPreruolo1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowImpStipMensPreruolo1Row)
            Return rowImpStipMensPreruolo1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImpStipMensPreruolo1Row( _
                    ByVal CodiceDipende As String,  _
                    ByVal Anno As Short,  _
                    ByVal Mese As Short,  _
                    ByVal Ruolo As Boolean,  _
                    ByVal OrarioMansione As Short,  _
                    ByVal StipendioBase As Decimal,  _
                    ByVal Stipendio As Decimal,  _
                    ByVal Vacanza As Decimal,  _
                    ByVal Aumento As Decimal,  _
                    ByVal AdPersonam As Decimal,  _
                    ByVal Compenso_Ore_InPiu As Decimal,  _
                    ByVal Contingenza As Decimal,  _
                    ByVal CompensoAggiuntivo As Single,  _
                    ByVal Compenso_Ore_Aggiuntive As Decimal,  _
                    ByVal OreFatte As Short,  _
                    ByVal RapportoOre As Single,  _
                    ByVal RapportoGiorni As Single,  _
                    ByVal StipendioEffettivo As Decimal,  _
                    ByVal ContingenzaEffettiva As Decimal,  _
                    ByVal CompensiAggiuntiviEffettivi As Decimal,  _
                    ByVal CompensoAggiuntivoEffettivo As Decimal) As ImpStipMensPreruolo1Row
            Dim rowImpStipMensPreruolo1Row As ImpStipMensPreruolo1Row = CType(Me.NewRow,ImpStipMensPreruolo1Row)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Mese, Ruolo, OrarioMansione, StipendioBase, Stipendio, Vacanza, Aumento, AdPersonam, Compenso_Ore_InPiu, Nothing, Contingenza, CompensoAggiuntivo, Compenso_Ore_Aggiuntive, Nothing, Nothing, Nothing, Nothing, OreFatte, RapportoOre, RapportoGiorni, StipendioEffettivo, ContingenzaEffettiva, CompensiAggiuntiviEffettivi, Nothing, Nothing, Nothing, Nothing, CompensoAggiuntivoEffettivo}
            rowImpStipMensPreruolo1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowImpStipMensPreruolo1Row)
            Return rowImpStipMensPreruolo1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceDipendeAnnoMese(ByVal CodiceDipende As String, ByVal Anno As Short, ByVal Mese As Short) As ImpStipMensPreruolo1Row
            Return CType(Me.Rows.Find(New Object() {CodiceDipende, Anno, Mese}),ImpStipMensPreruolo1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpStipMensPreruolo1DataTable = CType(MyBase.Clone,ImpStipMensPreruolo1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpStipMensPreruolo1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnMese = MyBase.Columns("Mese")
            Me.columnRuolo = MyBase.Columns("Ruolo")
            Me.columnOrarioMansione = MyBase.Columns("OrarioMansione")
            Me.columnStipendioBase = MyBase.Columns("StipendioBase")
            Me.columnStipendio = MyBase.Columns("Stipendio")
            Me.columnVacanza = MyBase.Columns("Vacanza")
            Me.columnAumento = MyBase.Columns("Aumento")
            Me.columnAdPersonam = MyBase.Columns("AdPersonam")
            Me.columnCompenso_Ore_InPiu = MyBase.Columns("Compenso_Ore_InPiu")
            Me.columnTotale = MyBase.Columns("Totale")
            Me.columnContingenza = MyBase.Columns("Contingenza")
            Me.columnCompensoAggiuntivo = MyBase.Columns("CompensoAggiuntivo")
            Me.columnCompenso_Ore_Aggiuntive = MyBase.Columns("Compenso_Ore_Aggiuntive")
            Me.columnCompensoAggiuntivoTotale = MyBase.Columns("CompensoAggiuntivoTotale")
            Me.columnTotaleComplessivo = MyBase.Columns("TotaleComplessivo")
            Me.column18Totale = MyBase.Columns("18Totale")
            Me.columnMaggiore = MyBase.Columns("Maggiore")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnRapportoGiorni = MyBase.Columns("RapportoGiorni")
            Me.columnStipendioEffettivo = MyBase.Columns("StipendioEffettivo")
            Me.columnContingenzaEffettiva = MyBase.Columns("ContingenzaEffettiva")
            Me.columnCompensiAggiuntiviEffettivi = MyBase.Columns("CompensiAggiuntiviEffettivi")
            Me.columnTotaleEffettivo = MyBase.Columns("TotaleEffettivo")
            Me.column18TotaleEffettivo = MyBase.Columns("18TotaleEffettivo")
            Me.columnCompensoAgg_Totale_Effettivo = MyBase.Columns("CompensoAgg_Totale_Effettivo")
            Me.columnMaggioreEffettivo = MyBase.Columns("MaggioreEffettivo")
            Me.columnCompensoAggiuntivoEffettivo = MyBase.Columns("CompensoAggiuntivoEffettivo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnMese = New Global.System.Data.DataColumn("Mese", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMese)
            Me.columnRuolo = New Global.System.Data.DataColumn("Ruolo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuolo)
            Me.columnOrarioMansione = New Global.System.Data.DataColumn("OrarioMansione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrarioMansione)
            Me.columnStipendioBase = New Global.System.Data.DataColumn("StipendioBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioBase)
            Me.columnStipendio = New Global.System.Data.DataColumn("Stipendio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendio)
            Me.columnVacanza = New Global.System.Data.DataColumn("Vacanza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacanza)
            Me.columnAumento = New Global.System.Data.DataColumn("Aumento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumento)
            Me.columnAdPersonam = New Global.System.Data.DataColumn("AdPersonam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonam)
            Me.columnCompenso_Ore_InPiu = New Global.System.Data.DataColumn("Compenso_Ore_InPiu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompenso_Ore_InPiu)
            Me.columnTotale = New Global.System.Data.DataColumn("Totale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotale)
            Me.columnContingenza = New Global.System.Data.DataColumn("Contingenza", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenza)
            Me.columnCompensoAggiuntivo = New Global.System.Data.DataColumn("CompensoAggiuntivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAggiuntivo)
            Me.columnCompenso_Ore_Aggiuntive = New Global.System.Data.DataColumn("Compenso_Ore_Aggiuntive", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompenso_Ore_Aggiuntive)
            Me.columnCompensoAggiuntivoTotale = New Global.System.Data.DataColumn("CompensoAggiuntivoTotale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAggiuntivoTotale)
            Me.columnTotaleComplessivo = New Global.System.Data.DataColumn("TotaleComplessivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleComplessivo)
            Me.column18Totale = New Global.System.Data.DataColumn("18Totale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column18Totale.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18Totale")
            Me.column18Totale.ExtendedProperties.Add("Generator_UserColumnName", "18Totale")
            MyBase.Columns.Add(Me.column18Totale)
            Me.columnMaggiore = New Global.System.Data.DataColumn("Maggiore", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaggiore)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnRapportoOre = New Global.System.Data.DataColumn("RapportoOre", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOre)
            Me.columnRapportoGiorni = New Global.System.Data.DataColumn("RapportoGiorni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoGiorni)
            Me.columnStipendioEffettivo = New Global.System.Data.DataColumn("StipendioEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioEffettivo)
            Me.columnContingenzaEffettiva = New Global.System.Data.DataColumn("ContingenzaEffettiva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContingenzaEffettiva)
            Me.columnCompensiAggiuntiviEffettivi = New Global.System.Data.DataColumn("CompensiAggiuntiviEffettivi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensiAggiuntiviEffettivi)
            Me.columnTotaleEffettivo = New Global.System.Data.DataColumn("TotaleEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleEffettivo)
            Me.column18TotaleEffettivo = New Global.System.Data.DataColumn("18TotaleEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column18TotaleEffettivo.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column18TotaleEffettivo")
            Me.column18TotaleEffettivo.ExtendedProperties.Add("Generator_UserColumnName", "18TotaleEffettivo")
            MyBase.Columns.Add(Me.column18TotaleEffettivo)
            Me.columnCompensoAgg_Totale_Effettivo = New Global.System.Data.DataColumn("CompensoAgg_Totale_Effettivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAgg_Totale_Effettivo)
            Me.columnMaggioreEffettivo = New Global.System.Data.DataColumn("MaggioreEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaggioreEffettivo)
            Me.columnCompensoAggiuntivoEffettivo = New Global.System.Data.DataColumn("CompensoAggiuntivoEffettivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompensoAggiuntivoEffettivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ImpStipMensPreruolo1Key1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnAnno, Me.columnMese}, true))
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnAnno.AllowDBNull = false
            Me.columnAnno.Caption = "CodiceMotivazione"
            Me.columnMese.AllowDBNull = false
            Me.columnRuolo.ReadOnly = true
            Me.columnRuolo.DefaultValue = true
            Me.columnOrarioMansione.DefaultValue = CType(1,Short)
            Me.columnStipendioBase.AllowDBNull = false
            Me.columnStipendioBase.DefaultValue = CType(0,Decimal)
            Me.columnStipendio.AllowDBNull = false
            Me.columnStipendio.DefaultValue = CType(0,Decimal)
            Me.columnVacanza.AllowDBNull = false
            Me.columnVacanza.DefaultValue = CType(0,Decimal)
            Me.columnAumento.AllowDBNull = false
            Me.columnAumento.DefaultValue = CType(0,Decimal)
            Me.columnAdPersonam.AllowDBNull = false
            Me.columnAdPersonam.Caption = "Ad Personam"
            Me.columnAdPersonam.DefaultValue = CType(0,Decimal)
            Me.columnCompenso_Ore_InPiu.ReadOnly = true
            Me.columnCompenso_Ore_InPiu.Caption = "CompensiAggiuntiviEffettivi"
            Me.columnCompenso_Ore_InPiu.DefaultValue = CType(0,Decimal)
            Me.columnTotale.ReadOnly = true
            Me.columnTotale.DefaultValue = CType(0,Single)
            Me.columnContingenza.ReadOnly = true
            Me.columnContingenza.DefaultValue = CType(0,Decimal)
            Me.columnCompensoAggiuntivo.Caption = "Aggiuntivi"
            Me.columnCompensoAggiuntivo.DefaultValue = CType(0,Single)
            Me.columnCompenso_Ore_Aggiuntive.ReadOnly = true
            Me.columnCompenso_Ore_Aggiuntive.Caption = "CompensiAggiuntiviEffettivi"
            Me.columnCompenso_Ore_Aggiuntive.DefaultValue = CType(0,Decimal)
            Me.columnCompensoAggiuntivoTotale.ReadOnly = true
            Me.columnCompensoAggiuntivoTotale.Caption = "Aggiuntivi"
            Me.columnCompensoAggiuntivoTotale.DefaultValue = CType(0,Single)
            Me.columnTotaleComplessivo.ReadOnly = true
            Me.columnTotaleComplessivo.Caption = "Totale"
            Me.columnTotaleComplessivo.DefaultValue = CType(0,Single)
            Me.column18Totale.ReadOnly = true
            Me.column18Totale.Caption = "18Stipendio"
            Me.column18Totale.DefaultValue = CType(0,Decimal)
            Me.columnMaggiore.ReadOnly = true
            Me.columnMaggiore.DefaultValue = CType(0,Decimal)
            Me.columnOreFatte.DefaultValue = CType(1,Short)
            Me.columnRapportoOre.DefaultValue = CType(1,Single)
            Me.columnRapportoGiorni.DefaultValue = CType(1,Single)
            Me.columnStipendioEffettivo.ReadOnly = true
            Me.columnStipendioEffettivo.DefaultValue = CType(0,Decimal)
            Me.columnContingenzaEffettiva.ReadOnly = true
            Me.columnContingenzaEffettiva.DefaultValue = CType(0,Decimal)
            Me.columnCompensiAggiuntiviEffettivi.ReadOnly = true
            Me.columnCompensiAggiuntiviEffettivi.DefaultValue = CType(0,Decimal)
            Me.columnTotaleEffettivo.ReadOnly = true
            Me.columnTotaleEffettivo.DefaultValue = CType(0,Decimal)
            Me.column18TotaleEffettivo.ReadOnly = true
            Me.column18TotaleEffettivo.Caption = "18Stipendio"
            Me.column18TotaleEffettivo.DefaultValue = CType(0,Decimal)
            Me.columnCompensoAgg_Totale_Effettivo.ReadOnly = true
            Me.columnCompensoAgg_Totale_Effettivo.Caption = "Compeni Aggiuntivi Effettivi Totale"
            Me.columnCompensoAgg_Totale_Effettivo.DefaultValue = CType(0,Single)
            Me.columnMaggioreEffettivo.ReadOnly = true
            Me.columnMaggioreEffettivo.DefaultValue = CType(0,Decimal)
            Me.columnCompensoAggiuntivoEffettivo.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewImpStipMensPreruolo1Row() As ImpStipMensPreruolo1Row
            Return CType(Me.NewRow,ImpStipMensPreruolo1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpStipMensPreruolo1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpStipMensPreruolo1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TotaleColumn.Expression = "Stipendio+Vacanza+Aumento+Compenso_Ore_InPiu + AdPersonam"
            Me.CompensoAggiuntivoTotaleColumn.Expression = "CompensoAggiuntivo+Compenso_Ore_Aggiuntive"
            Me.TotaleComplessivoColumn.Expression = "Totale+CompensoAggiuntivoTotale+Contingenza"
            Me._18TotaleColumn.Expression = "Totale*0.18"
            Me.MaggioreColumn.Expression = "IIF( [18Totale] >  [CompensoAggiuntivoTotale], [18Totale], [CompensoAggiuntivoTotale]"& _ 
                ")"
            Me.TotaleEffettivoColumn.Expression = "(Stipendio+Vacanza+Aumento+ AdPersonam)*rapportoore+Compenso_Ore_InPiu"
            Me._18TotaleEffettivoColumn.Expression = "TotaleEffettivo*0.18"
            Me.CompensoAgg_Totale_EffettivoColumn.Expression = "CompensiAggiuntiviEffettivi+Compenso_Ore_Aggiuntive"
            Me.MaggioreEffettivoColumn.Expression = "IIF( [18TotaleEffettivo] >  [CompensoAgg_Totale_Effettivo], [18TotaleEffettivo], [Co"& _ 
                "mpensoAgg_Totale_Effettivo])"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ImpStipMensPreruolo1RowChanged(Me, New ImpStipMensPreruolo1RowChangeEvent(CType(e.Row,ImpStipMensPreruolo1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImpStipMensPreruolo1RowChanging(Me, New ImpStipMensPreruolo1RowChangeEvent(CType(e.Row,ImpStipMensPreruolo1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImpStipMensPreruolo1RowDeleted(Me, New ImpStipMensPreruolo1RowChangeEvent(CType(e.Row,ImpStipMensPreruolo1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImpStipMensPreruolo1RowDeleting(Me, New ImpStipMensPreruolo1RowChangeEvent(CType(e.Row,ImpStipMensPreruolo1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveImpStipMensPreruolo1Row(ByVal row As ImpStipMensPreruolo1Row)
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
            attribute2.FixedValue = "ImpStipMensPreruolo1DataTable"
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
    Partial Public Class RiepilogoImportiStipendi1DataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoImportiStipendi1Row)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "RiepilogoImportiStipendi1"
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
        Public ReadOnly Property CodiceMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TipoMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DataCorrenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataCorrente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RuoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnnoClasseStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnnoClasseStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ClasseFunzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseFunzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PosizioneStipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosizioneStipendio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OreFatteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreFatte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OreContrattoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreContratto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OreInPiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreInPiu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property RapportoOreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OreAggiuntiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreAggiuntive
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
        Public ReadOnly Property FunzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFunzione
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
        Public ReadOnly Property ImportoFissoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoFisso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensoOreAggiuntiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoOreAggiuntive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CompensoOreInPiuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoOreInPiu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VacanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVacanza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AdPersonamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersonam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAumento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImportoAggiuntivoPensioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoAggiuntivoPensione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImportoAggiuntivoBuonuscitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoAggiuntivoBuonuscita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VariaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVaria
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiepilogoImportiStipendi1Row
            Get
                Return CType(Me.Rows(index),RiepilogoImportiStipendi1Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendi1RowChanging As RiepilogoImportiStipendi1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendi1RowChanged As RiepilogoImportiStipendi1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendi1RowDeleting As RiepilogoImportiStipendi1RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event RiepilogoImportiStipendi1RowDeleted As RiepilogoImportiStipendi1RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddRiepilogoImportiStipendi1Row(ByVal row As RiepilogoImportiStipendi1Row)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MontantePensioneFigurativoDataTable
        Inherits Global.System.Data.TypedTableBase(Of MontantePensioneFigurativoRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MontantePensioneFigurativo"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MontantePensioneFigurativoRow
            Get
                Return CType(Me.Rows(index),MontantePensioneFigurativoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontantePensioneFigurativoRowChanging As MontantePensioneFigurativoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontantePensioneFigurativoRowChanged As MontantePensioneFigurativoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontantePensioneFigurativoRowDeleting As MontantePensioneFigurativoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event MontantePensioneFigurativoRowDeleted As MontantePensioneFigurativoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddMontantePensioneFigurativoRow(ByVal row As MontantePensioneFigurativoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddMontantePensioneFigurativoRow() As MontantePensioneFigurativoRow
            Dim rowMontantePensioneFigurativoRow As MontantePensioneFigurativoRow = CType(Me.NewRow,MontantePensioneFigurativoRow)
            Dim columnValuesArray() As Object = New Object(-1) {}
            rowMontantePensioneFigurativoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMontantePensioneFigurativoRow)
            Return rowMontantePensioneFigurativoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MontantePensioneFigurativoDataTable = CType(MyBase.Clone,MontantePensioneFigurativoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MontantePensioneFigurativoDataTable()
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
        Public Function NewMontantePensioneFigurativoRow() As MontantePensioneFigurativoRow
            Return CType(Me.NewRow,MontantePensioneFigurativoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MontantePensioneFigurativoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MontantePensioneFigurativoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MontantePensioneFigurativoRowChanged(Me, New MontantePensioneFigurativoRowChangeEvent(CType(e.Row,MontantePensioneFigurativoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MontantePensioneFigurativoRowChanging(Me, New MontantePensioneFigurativoRowChangeEvent(CType(e.Row,MontantePensioneFigurativoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MontantePensioneFigurativoRowDeleted(Me, New MontantePensioneFigurativoRowChangeEvent(CType(e.Row,MontantePensioneFigurativoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MontantePensioneFigurativoRowDeleting(Me, New MontantePensioneFigurativoRowChangeEvent(CType(e.Row,MontantePensioneFigurativoRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveMontantePensioneFigurativoRow(ByVal row As MontantePensioneFigurativoRow)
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
            attribute2.FixedValue = "MontantePensioneFigurativoDataTable"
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
    
    Partial Public Class PensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of PensioneRow)
        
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
        Public ReadOnly Property ImponibileIrpefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibileIrpef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetLavDipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetLavDip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetConiugeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetConiuge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetFigliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetFigli
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DetAltriFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetAltriFam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DeduzBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeduzBase
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DedFamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDedFam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IrpefSuPensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpefSuPens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IrpefRegionaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpefRegionale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property IrpefLordoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIrpefLordo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImpPensioneNettaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpPensioneNetta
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PensioneRow
            Get
                Return CType(Me.Rows(index),PensioneRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPensioneRow(ByVal row As PensioneRow)
            Me.Rows.Add(row)
        End Sub
        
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
    Partial Public Class CompensiMensiliTotaliRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompensiMensiliTotali As CompensiMensiliTotaliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompensiMensiliTotali = CType(Me.Table,CompensiMensiliTotaliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Integer
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.AnnoColumn),Integer)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroMese() As Integer
            Get
                Return CType(Me(Me.tableCompensiMensiliTotali.NumeroMeseColumn),Integer)
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.NumeroMeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.StipendioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stipendio' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IIS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.IISColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IIS' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.IISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AltriCompensi01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.AltriCompensi01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriCompensi01' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AltriCompensi01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AltriCompensi02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.AltriCompensi02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltriCompensi02' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.AltriCompensi02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensiAccessori() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CompensiAccessoriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAccessori' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CompensiAccessoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ValidoTuttoAnno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.ValidoTuttoAnnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValidoTuttoAnno' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.ValidoTuttoAnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CodiceValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceValuta' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CodiceValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeIIS() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.PercentualeIISColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeIIS' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.PercentualeIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeAC01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.PercentualeAC01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeAC01' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.PercentualeAC01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeAC02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.PercentualeAC02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeAC02' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.PercentualeAC02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMotivazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.CodiceMotivazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleStipendio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliTotali.TotaleStipendioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleStipendio' nella tabella 'CompensiMensiliTotali' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliTotali.TotaleStipendioColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CompensiMensiliDirigentiRow
        Inherits Global.System.Data.DataRow
        
        Private tableCompensiMensiliDirigenti As CompensiMensiliDirigentiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCompensiMensiliDirigenti = CType(Me.Table,CompensiMensiliDirigentiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceLavoratore() As String
            Get
                Return CType(Me(Me.tableCompensiMensiliDirigenti.CodiceLavoratoreColumn),String)
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.CodiceLavoratoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceValuta() As String
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.CodiceValutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceValuta' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.CodiceValutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Integer
            Get
                Return CType(Me(Me.tableCompensiMensiliDirigenti.AnnoColumn),Integer)
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property NumeroMese() As Integer
            Get
                Return CType(Me(Me.tableCompensiMensiliDirigenti.NumeroMeseColumn),Integer)
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.NumeroMeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.StipendioBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioBase' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Vacanza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.VacanzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vacanza' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetribuzionePosizione_Fissa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.RetribuzionePosizione_FissaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RetribuzionePosizione_Fissa' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.RetribuzionePosizione_FissaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetribuzionePosizione_Variabile() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.RetribuzionePosizione_VariabileColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RetribuzionePosizione_Variabile' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.RetribuzionePosizione_VariabileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RetribuzioneRisultato() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.RetribuzioneRisultatoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RetribuzioneRisultato' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.RetribuzioneRisultatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.AdPersonamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonam' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AltreVoci_Stipendio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.AltreVoci_StipendioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AltreVoci_Stipendio' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.AltreVoci_StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensiAccessori() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.CompensiAccessoriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAccessori' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.CompensiAccessoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property IndennitaReggenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.IndennitaReggenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IndennitaReggenza' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.IndennitaReggenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensiAccessori_Altri() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.CompensiAccessori_AltriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAccessori_Altri' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.CompensiAccessori_AltriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMotivazione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.CodiceMotivazioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceMotivazione' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.TotaleBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleBase' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.TotaleBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale_AltriCompensi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.Totale_AltriCompensiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale_AltriCompensi' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.Totale_AltriCompensiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale_CompensiAccessori() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.Totale_CompensiAccessoriColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale_CompensiAccessori' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.Totale_CompensiAccessoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale_Complessivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCompensiMensiliDirigenti.Totale_ComplessivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale_Complessivo' nella tabella 'CompensiMensiliDirigenti' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCompensiMensiliDirigenti.Totale_ComplessivoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ImpStipMensPreruolo1Row
        Inherits Global.System.Data.DataRow
        
        Private tableImpStipMensPreruolo1 As ImpStipMensPreruolo1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpStipMensPreruolo1 = CType(Me.Table,ImpStipMensPreruolo1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mese() As Short
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.MeseColumn),Short)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.MeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruolo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.RuoloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ruolo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.RuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrarioMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.OrarioMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioMansione' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.OrarioMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.StipendioBaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.StipendioColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Vacanza() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.VacanzaColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Aumento() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.AumentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonam() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo1.AdPersonamColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Compenso_Ore_InPiu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.Compenso_Ore_InPiuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compenso_Ore_InPiu' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.Compenso_Ore_InPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.CompensoAggiuntivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.CompensoAggiuntivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Compenso_Ore_Aggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.Compenso_Ore_AggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compenso_Ore_Aggiuntive' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.Compenso_Ore_AggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivoTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.CompensoAggiuntivoTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivoTotale' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.CompensoAggiuntivoTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleComplessivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.TotaleComplessivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleComplessivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.TotaleComplessivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18Totale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1._18TotaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18Totale' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1._18TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Maggiore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.MaggioreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Maggiore' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.MaggioreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoGiorni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.RapportoGiorniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoGiorni' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.RapportoGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.StipendioEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioEffettivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.StipendioEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContingenzaEffettiva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.ContingenzaEffettivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContingenzaEffettiva' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.ContingenzaEffettivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensiAggiuntiviEffettivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.CompensiAggiuntiviEffettiviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAggiuntiviEffettivi' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.CompensiAggiuntiviEffettiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleEffettivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1._18TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18TotaleEffettivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1._18TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAgg_Totale_Effettivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.CompensoAgg_Totale_EffettivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAgg_Totale_Effettivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.CompensoAgg_Totale_EffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaggioreEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.MaggioreEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaggioreEffettivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.MaggioreEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivoEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo1.CompensoAggiuntivoEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivoEffettivo' nella tabella 'ImpStipMensPreruolo1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo1.CompensoAggiuntivoEffettivoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RiepilogoImportiStipendi1Row
        Inherits Global.System.Data.DataRow
        
        Private tableRiepilogoImportiStipendi1 As RiepilogoImportiStipendi1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiepilogoImportiStipendi1 = CType(Me.Table,RiepilogoImportiStipendi1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi1.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMotivazione() As Short
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi1.CodiceMotivazioneColumn),Short)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMotivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.TipoMotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMotivazione' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.TipoMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi1.DataCorrenteColumn),Date)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.DataCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruolo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.RuoloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ruolo' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.RuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoClasseStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.AnnoClasseStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStipendio' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.AnnoClasseStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClasseFunzione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.ClasseFunzioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseFunzione' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.ClasseFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PosizioneStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.PosizioneStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PosizioneStipendio' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.PosizioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.MansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mansione' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.MansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreContratto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.OreContrattoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreContratto' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.OreContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreInPiu() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.OreInPiuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreInPiu' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.OreInPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreAggiuntive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.OreAggiuntiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.StipendioColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stipendio' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Funzione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.FunzioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Funzione' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.FunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.ContingenzaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoFisso() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.ImportoFissoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoFisso' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.ImportoFissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoOreAggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.CompensoOreAggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoOreAggiuntive' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.CompensoOreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoOreInPiu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.CompensoOreInPiuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoOreInPiu' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.CompensoOreInPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Vacanza() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.VacanzaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vacanza' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonam() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.AdPersonamColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonam' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Aumento() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.AumentoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumento' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoAggiuntivoPensione() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.ImportoAggiuntivoPensioneColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoPensione' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.ImportoAggiuntivoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoAggiuntivoBuonuscita() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.ImportoAggiuntivoBuonuscitaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoBuonuscita' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.ImportoAggiuntivoBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Varia() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.VariaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Varia' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.VariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi1.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'RiepilogoImportiStipendi1' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi1.TotaleColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MontantePensioneFigurativoRow
        Inherits Global.System.Data.DataRow
        
        Private tableMontantePensioneFigurativo As MontantePensioneFigurativoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMontantePensioneFigurativo = CType(Me.Table,MontantePensioneFigurativoDataTable)
        End Sub
        
    End Class
    
    Partial Public Class PensioneRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePensione = CType(Me.Table,PensioneDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.CodiceDipendeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CodiceDipende' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCalcolo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataCalcoloColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCalcolo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataPensione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataPensioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataFineRetributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataFineRetributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataFineRetributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataFineRetributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataInizioContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DataInizioContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInizioContributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DataInizioContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PossibilitaPensione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PossibilitaPensioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PossibilitaPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PossibilitaPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcoloPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoCalcoloPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcoloPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoCalcoloPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OpzioneTuttoContributivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePensione.OpzioneTuttoContributivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneTuttoContributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.OpzioneTuttoContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnniPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.AnniPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnniPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.AnniPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.MesiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.MesiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MesiMancantiPensione() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePensione.MesiMancantiPensioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MesiMancantiPensione' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.MesiMancantiPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaA() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeQuotaAColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaA' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeQuotaAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeQuotaB() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeQuotaBColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeQuotaB' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeQuotaBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeTotale' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeIIS() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeIISColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeIIS' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeIISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PercentualeContributivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePensione.PercentualeContributivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PercentualeContributivo' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.PercentualeContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpAggiuntaOrfani() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpAggiuntaOrfaniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpAggiuntaOrfani' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpAggiuntaOrfaniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoDetrazioni() As String
            Get
                Try 
                    Return CType(Me(Me.tablePensione.TipoDetrazioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.TipoDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBaseDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBaseDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazioni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpDetrazioniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazioni' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpDetrazioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpBaseLegge95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpBaseLegge95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpBaseLegge95' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpBaseLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpDetrazLegge95() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpDetrazLegge95Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpDetrazLegge95' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpDetrazLegge95Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImpPensioneTotaleRidotta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImpPensioneTotaleRidottaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImpPensioneTotaleRidotta' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImpPensioneTotaleRidottaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImponibileIrpef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.ImponibileIrpefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImponibileIrpef' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.ImponibileIrpefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetLavDip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetLavDipColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetLavDip' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetLavDipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetConiuge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetConiugeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetConiuge' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetConiugeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetFigli() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetFigliColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetFigli' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetFigliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DetAltriFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DetAltriFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DetAltriFam' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DetAltriFamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DeduzBase() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DeduzBaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DeduzBase' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DeduzBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DedFam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePensione.DedFamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DedFam' nella tabella 'Pensione' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePensione.DedFamColumn) = value
            End Set
        End Property
        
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
    
    Partial Public Class MontanteContributivoRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As MontanteContributivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class ImpStipMensPreruolo1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ImpStipMensPreruolo1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ImpStipMensPreruolo1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ImpStipMensPreruolo1Row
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
    Partial Public Class RiepilogoImportiStipendi1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RiepilogoImportiStipendi1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As RiepilogoImportiStipendi1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As RiepilogoImportiStipendi1Row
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
    Partial Public Class MontantePensioneFigurativoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MontantePensioneFigurativoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As MontantePensioneFigurativoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As MontantePensioneFigurativoRow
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
    
End Class
