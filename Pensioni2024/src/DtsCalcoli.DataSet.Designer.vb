'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsCalcoli"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Private tableStipendioMese As StipendioMeseDataTable
    
    Private tableDatiUtiliPensione As DatiUtiliPensioneDataTable
    
    Private tableDatiCalcolati As DatiCalcolatiDataTable
    
    Private tableImportiStipendiMensili As ImportiStipendiMensiliDataTable
    
    Private tableDate_Calcolate As Date_CalcolateDataTable
    
    Private tableRiepilogoImportiStipendi As RiepilogoImportiStipendiDataTable
    
    Private tableStipendiMensiliTFR As StipendiMensiliTFRDataTable
    
    Private tableStipendioMeseCopia As StipendioMeseCopiaDataTable
    
    Private tablePrevisioni As PrevisioniDataTable
    
    Private tableDatoErrore As DatoErroreDataTable
    
    Private tableIstatRivalutato As IstatRivalutatoDataTable
    
    Private tableDatiOreGiorno As DatiOreGiornoDataTable
    
    Private tableStipendioTotaleAnno As StipendioTotaleAnnoDataTable
    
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
            If (Not (ds.Tables("StipendioMese")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseDataTable(ds.Tables("StipendioMese")))
            End If
            If (Not (ds.Tables("DatiUtiliPensione")) Is Nothing) Then
                MyBase.Tables.Add(New DatiUtiliPensioneDataTable(ds.Tables("DatiUtiliPensione")))
            End If
            If (Not (ds.Tables("DatiCalcolati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiDataTable(ds.Tables("DatiCalcolati")))
            End If
            If (Not (ds.Tables("ImportiStipendiMensili")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMensiliDataTable(ds.Tables("ImportiStipendiMensili")))
            End If
            If (Not (ds.Tables("Date_Calcolate")) Is Nothing) Then
                MyBase.Tables.Add(New Date_CalcolateDataTable(ds.Tables("Date_Calcolate")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("StipendiMensiliTFR")) Is Nothing) Then
                MyBase.Tables.Add(New StipendiMensiliTFRDataTable(ds.Tables("StipendiMensiliTFR")))
            End If
            If (Not (ds.Tables("StipendioMeseCopia")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseCopiaDataTable(ds.Tables("StipendioMeseCopia")))
            End If
            If (Not (ds.Tables("Previsioni")) Is Nothing) Then
                MyBase.Tables.Add(New PrevisioniDataTable(ds.Tables("Previsioni")))
            End If
            If (Not (ds.Tables("DatoErrore")) Is Nothing) Then
                MyBase.Tables.Add(New DatoErroreDataTable(ds.Tables("DatoErrore")))
            End If
            If (Not (ds.Tables("IstatRivalutato")) Is Nothing) Then
                MyBase.Tables.Add(New IstatRivalutatoDataTable(ds.Tables("IstatRivalutato")))
            End If
            If (Not (ds.Tables("DatiOreGiorno")) Is Nothing) Then
                MyBase.Tables.Add(New DatiOreGiornoDataTable(ds.Tables("DatiOreGiorno")))
            End If
            If (Not (ds.Tables("StipendioTotaleAnno")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioTotaleAnnoDataTable(ds.Tables("StipendioTotaleAnno")))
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
    Public ReadOnly Property StipendioMese() As StipendioMeseDataTable
        Get
            Return Me.tableStipendioMese
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiUtiliPensione() As DatiUtiliPensioneDataTable
        Get
            Return Me.tableDatiUtiliPensione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiCalcolati() As DatiCalcolatiDataTable
        Get
            Return Me.tableDatiCalcolati
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportiStipendiMensili() As ImportiStipendiMensiliDataTable
        Get
            Return Me.tableImportiStipendiMensili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Date_Calcolate() As Date_CalcolateDataTable
        Get
            Return Me.tableDate_Calcolate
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
    Public ReadOnly Property StipendiMensiliTFR() As StipendiMensiliTFRDataTable
        Get
            Return Me.tableStipendiMensiliTFR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StipendioMeseCopia() As StipendioMeseCopiaDataTable
        Get
            Return Me.tableStipendioMeseCopia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Previsioni() As PrevisioniDataTable
        Get
            Return Me.tablePrevisioni
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatoErrore() As DatoErroreDataTable
        Get
            Return Me.tableDatoErrore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property IstatRivalutato() As IstatRivalutatoDataTable
        Get
            Return Me.tableIstatRivalutato
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiOreGiorno() As DatiOreGiornoDataTable
        Get
            Return Me.tableDatiOreGiorno
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StipendioTotaleAnno() As StipendioTotaleAnnoDataTable
        Get
            Return Me.tableStipendioTotaleAnno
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
        Dim cln As DtsCalcoli = CType(MyBase.Clone,DtsCalcoli)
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
            If (Not (ds.Tables("StipendioMese")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseDataTable(ds.Tables("StipendioMese")))
            End If
            If (Not (ds.Tables("DatiUtiliPensione")) Is Nothing) Then
                MyBase.Tables.Add(New DatiUtiliPensioneDataTable(ds.Tables("DatiUtiliPensione")))
            End If
            If (Not (ds.Tables("DatiCalcolati")) Is Nothing) Then
                MyBase.Tables.Add(New DatiCalcolatiDataTable(ds.Tables("DatiCalcolati")))
            End If
            If (Not (ds.Tables("ImportiStipendiMensili")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMensiliDataTable(ds.Tables("ImportiStipendiMensili")))
            End If
            If (Not (ds.Tables("Date_Calcolate")) Is Nothing) Then
                MyBase.Tables.Add(New Date_CalcolateDataTable(ds.Tables("Date_Calcolate")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("StipendiMensiliTFR")) Is Nothing) Then
                MyBase.Tables.Add(New StipendiMensiliTFRDataTable(ds.Tables("StipendiMensiliTFR")))
            End If
            If (Not (ds.Tables("StipendioMeseCopia")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMeseCopiaDataTable(ds.Tables("StipendioMeseCopia")))
            End If
            If (Not (ds.Tables("Previsioni")) Is Nothing) Then
                MyBase.Tables.Add(New PrevisioniDataTable(ds.Tables("Previsioni")))
            End If
            If (Not (ds.Tables("DatoErrore")) Is Nothing) Then
                MyBase.Tables.Add(New DatoErroreDataTable(ds.Tables("DatoErrore")))
            End If
            If (Not (ds.Tables("IstatRivalutato")) Is Nothing) Then
                MyBase.Tables.Add(New IstatRivalutatoDataTable(ds.Tables("IstatRivalutato")))
            End If
            If (Not (ds.Tables("DatiOreGiorno")) Is Nothing) Then
                MyBase.Tables.Add(New DatiOreGiornoDataTable(ds.Tables("DatiOreGiorno")))
            End If
            If (Not (ds.Tables("StipendioTotaleAnno")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioTotaleAnnoDataTable(ds.Tables("StipendioTotaleAnno")))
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
        Me.tableStipendioMese = CType(MyBase.Tables("StipendioMese"),StipendioMeseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioMese) Is Nothing) Then
                Me.tableStipendioMese.InitVars
            End If
        End If
        Me.tableDatiUtiliPensione = CType(MyBase.Tables("DatiUtiliPensione"),DatiUtiliPensioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiUtiliPensione) Is Nothing) Then
                Me.tableDatiUtiliPensione.InitVars
            End If
        End If
        Me.tableDatiCalcolati = CType(MyBase.Tables("DatiCalcolati"),DatiCalcolatiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiCalcolati) Is Nothing) Then
                Me.tableDatiCalcolati.InitVars
            End If
        End If
        Me.tableImportiStipendiMensili = CType(MyBase.Tables("ImportiStipendiMensili"),ImportiStipendiMensiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportiStipendiMensili) Is Nothing) Then
                Me.tableImportiStipendiMensili.InitVars
            End If
        End If
        Me.tableDate_Calcolate = CType(MyBase.Tables("Date_Calcolate"),Date_CalcolateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDate_Calcolate) Is Nothing) Then
                Me.tableDate_Calcolate.InitVars
            End If
        End If
        Me.tableRiepilogoImportiStipendi = CType(MyBase.Tables("RiepilogoImportiStipendi"),RiepilogoImportiStipendiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiepilogoImportiStipendi) Is Nothing) Then
                Me.tableRiepilogoImportiStipendi.InitVars
            End If
        End If
        Me.tableStipendiMensiliTFR = CType(MyBase.Tables("StipendiMensiliTFR"),StipendiMensiliTFRDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendiMensiliTFR) Is Nothing) Then
                Me.tableStipendiMensiliTFR.InitVars
            End If
        End If
        Me.tableStipendioMeseCopia = CType(MyBase.Tables("StipendioMeseCopia"),StipendioMeseCopiaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioMeseCopia) Is Nothing) Then
                Me.tableStipendioMeseCopia.InitVars
            End If
        End If
        Me.tablePrevisioni = CType(MyBase.Tables("Previsioni"),PrevisioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrevisioni) Is Nothing) Then
                Me.tablePrevisioni.InitVars
            End If
        End If
        Me.tableDatoErrore = CType(MyBase.Tables("DatoErrore"),DatoErroreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatoErrore) Is Nothing) Then
                Me.tableDatoErrore.InitVars
            End If
        End If
        Me.tableIstatRivalutato = CType(MyBase.Tables("IstatRivalutato"),IstatRivalutatoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIstatRivalutato) Is Nothing) Then
                Me.tableIstatRivalutato.InitVars
            End If
        End If
        Me.tableDatiOreGiorno = CType(MyBase.Tables("DatiOreGiorno"),DatiOreGiornoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiOreGiorno) Is Nothing) Then
                Me.tableDatiOreGiorno.InitVars
            End If
        End If
        Me.tableStipendioTotaleAnno = CType(MyBase.Tables("StipendioTotaleAnno"),StipendioTotaleAnnoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioTotaleAnno) Is Nothing) Then
                Me.tableStipendioTotaleAnno.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsCalcoli"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsCalcoli.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStipendioMese = New StipendioMeseDataTable()
        MyBase.Tables.Add(Me.tableStipendioMese)
        Me.tableDatiUtiliPensione = New DatiUtiliPensioneDataTable()
        MyBase.Tables.Add(Me.tableDatiUtiliPensione)
        Me.tableDatiCalcolati = New DatiCalcolatiDataTable(false)
        MyBase.Tables.Add(Me.tableDatiCalcolati)
        Me.tableImportiStipendiMensili = New ImportiStipendiMensiliDataTable(false)
        MyBase.Tables.Add(Me.tableImportiStipendiMensili)
        Me.tableDate_Calcolate = New Date_CalcolateDataTable()
        MyBase.Tables.Add(Me.tableDate_Calcolate)
        Me.tableRiepilogoImportiStipendi = New RiepilogoImportiStipendiDataTable(false)
        MyBase.Tables.Add(Me.tableRiepilogoImportiStipendi)
        Me.tableStipendiMensiliTFR = New StipendiMensiliTFRDataTable()
        MyBase.Tables.Add(Me.tableStipendiMensiliTFR)
        Me.tableStipendioMeseCopia = New StipendioMeseCopiaDataTable()
        MyBase.Tables.Add(Me.tableStipendioMeseCopia)
        Me.tablePrevisioni = New PrevisioniDataTable()
        MyBase.Tables.Add(Me.tablePrevisioni)
        Me.tableDatoErrore = New DatoErroreDataTable()
        MyBase.Tables.Add(Me.tableDatoErrore)
        Me.tableIstatRivalutato = New IstatRivalutatoDataTable()
        MyBase.Tables.Add(Me.tableIstatRivalutato)
        Me.tableDatiOreGiorno = New DatiOreGiornoDataTable(false)
        MyBase.Tables.Add(Me.tableDatiOreGiorno)
        Me.tableStipendioTotaleAnno = New StipendioTotaleAnnoDataTable()
        MyBase.Tables.Add(Me.tableStipendioTotaleAnno)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStipendioMese() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDatiUtiliPensione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDatiCalcolati() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportiStipendiMensili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDate_Calcolate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRiepilogoImportiStipendi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStipendiMensiliTFR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStipendioMeseCopia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializePrevisioni() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDatoErrore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeIstatRivalutato() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeDatiOreGiorno() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeStipendioTotaleAnno() As Boolean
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
        Dim ds As DtsCalcoli = New DtsCalcoli()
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
        Me.DatiCalcolati.DiffPercPensFinRet_92Column.Expression = "isnull(PercPensFineRetributivo,0)-isnull(PercPensRet92,0)"
        Me.DatiCalcolati.DiffPercPensTotRetFin_2011Column.Expression = "isnull(PercPensTotRetFin,0)-isnull(PercPensRetFine2011,0)"
        Me.ImportiStipendiMensili.TotaleColumn.Expression = "Stipendio+isnull(Contingenza,0)"
        Me.ImportiStipendiMensili._18StipendioColumn.Expression = "(Stipendio*18/100)"
        Me.ImportiStipendiMensili.MaggioreColumn.Expression = "IIF( isNUll([18Stipendio],0)>  isNUll(Aggiuntivi,0),[18Stipendio], isNUll(Aggiuntivi,0))"
        Me.ImportiStipendiMensili.StipendioEffettivoColumn.Expression = "StipendioBase*RapportoOre"
        Me.ImportiStipendiMensili.CompensiAggiuntiviEffettiviColumn.Expression = "Aggiuntivi*RapportoOre"
        Me.ImportiStipendiMensili.TotaleEffettivoColumn.Expression = "Totale*Rapportoore"
        Me.ImportiStipendiMensili._18StipendioEffettivoColumn.Expression = "StipendioEffettivo*18/100"
        Me.ImportiStipendiMensili.MaggioreEffettivoColumn.Expression = "IIF( isNUll([18StipendioEffettivo],0)>  isNUll(CompensiAggiuntiviEffettivi,0),[18StipendioEffettivo], isNUll(CompensiAggiuntiviEffettivi,0))"
        Me.RiepilogoImportiStipendi.OreInPiuColumn.Expression = "   isNUll(Orefatte,0)-isNUll(Orecontratto,0) "
        Me.DatiOreGiorno.OreGiorniMansioneColumn.Expression = "Giorni*OreMansione"
        Me.DatiOreGiorno.OreGiorniFatteColumn.Expression = "Giorni*OreFatte"
        Me.DatiOreGiorno.RapportoOreGiornoColumn.Expression = "IIF(OreMansione = 0, 1, Convert(OreFatte, 'System.Single') / OreMansione)"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StipendioMeseRowChangeEventHandler(ByVal sender As Object, ByVal e As StipendioMeseRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DatiUtiliPensioneRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiUtiliPensioneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DatiCalcolatiRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiCalcolatiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ImportiStipendiMensiliRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportiStipendiMensiliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub Date_CalcolateRowChangeEventHandler(ByVal sender As Object, ByVal e As Date_CalcolateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RiepilogoImportiStipendiRowChangeEventHandler(ByVal sender As Object, ByVal e As RiepilogoImportiStipendiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StipendiMensiliTFRRowChangeEventHandler(ByVal sender As Object, ByVal e As StipendiMensiliTFRRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StipendioMeseCopiaRowChangeEventHandler(ByVal sender As Object, ByVal e As StipendioMeseCopiaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub PrevisioniRowChangeEventHandler(ByVal sender As Object, ByVal e As PrevisioniRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DatoErroreRowChangeEventHandler(ByVal sender As Object, ByVal e As DatoErroreRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub IstatRivalutatoRowChangeEventHandler(ByVal sender As Object, ByVal e As IstatRivalutatoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub DatiOreGiornoRowChangeEventHandler(ByVal sender As Object, ByVal e As DatiOreGiornoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StipendioTotaleAnnoRowChangeEventHandler(ByVal sender As Object, ByVal e As StipendioTotaleAnnoRowChangeEvent)
    
End Class
