'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsRiepilogoStipendi"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsRiepilogoStipendi
    Inherits Global.System.Data.DataSet
    
    Private tableImportiStipendiMensili As ImportiStipendiMensiliDataTable
    
    Private tableImportiStipendiPerAnno As ImportiStipendiPerAnnoDataTable
    
    Private tableRiepilogoImportiStipendi As RiepilogoImportiStipendiDataTable
    
    Private tableImpStipMensPreruolo As ImpStipMensPreruoloDataTable
    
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
            If (Not (ds.Tables("ImportiStipendiMensili")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMensiliDataTable(ds.Tables("ImportiStipendiMensili")))
            End If
            If (Not (ds.Tables("ImportiStipendiPerAnno")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiPerAnnoDataTable(ds.Tables("ImportiStipendiPerAnno")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("ImpStipMensPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New ImpStipMensPreruoloDataTable(ds.Tables("ImpStipMensPreruolo")))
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
    Public ReadOnly Property ImportiStipendiMensili() As ImportiStipendiMensiliDataTable
        Get
            Return Me.tableImportiStipendiMensili
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ImportiStipendiPerAnno() As ImportiStipendiPerAnnoDataTable
        Get
            Return Me.tableImportiStipendiPerAnno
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
    Public ReadOnly Property ImpStipMensPreruolo() As ImpStipMensPreruoloDataTable
        Get
            Return Me.tableImpStipMensPreruolo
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
        Dim cln As DtsRiepilogoStipendi = CType(MyBase.Clone,DtsRiepilogoStipendi)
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
            If (Not (ds.Tables("ImportiStipendiMensili")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiMensiliDataTable(ds.Tables("ImportiStipendiMensili")))
            End If
            If (Not (ds.Tables("ImportiStipendiPerAnno")) Is Nothing) Then
                MyBase.Tables.Add(New ImportiStipendiPerAnnoDataTable(ds.Tables("ImportiStipendiPerAnno")))
            End If
            If (Not (ds.Tables("RiepilogoImportiStipendi")) Is Nothing) Then
                MyBase.Tables.Add(New RiepilogoImportiStipendiDataTable(ds.Tables("RiepilogoImportiStipendi")))
            End If
            If (Not (ds.Tables("ImpStipMensPreruolo")) Is Nothing) Then
                MyBase.Tables.Add(New ImpStipMensPreruoloDataTable(ds.Tables("ImpStipMensPreruolo")))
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
        Me.tableImportiStipendiMensili = CType(MyBase.Tables("ImportiStipendiMensili"),ImportiStipendiMensiliDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportiStipendiMensili) Is Nothing) Then
                Me.tableImportiStipendiMensili.InitVars
            End If
        End If
        Me.tableImportiStipendiPerAnno = CType(MyBase.Tables("ImportiStipendiPerAnno"),ImportiStipendiPerAnnoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImportiStipendiPerAnno) Is Nothing) Then
                Me.tableImportiStipendiPerAnno.InitVars
            End If
        End If
        Me.tableRiepilogoImportiStipendi = CType(MyBase.Tables("RiepilogoImportiStipendi"),RiepilogoImportiStipendiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRiepilogoImportiStipendi) Is Nothing) Then
                Me.tableRiepilogoImportiStipendi.InitVars
            End If
        End If
        Me.tableImpStipMensPreruolo = CType(MyBase.Tables("ImpStipMensPreruolo"),ImpStipMensPreruoloDataTable)
        If (initTable = true) Then
            If (Not (Me.tableImpStipMensPreruolo) Is Nothing) Then
                Me.tableImpStipMensPreruolo.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsRiepilogoStipendi"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsRiepilogoStipendi.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableImportiStipendiMensili = New ImportiStipendiMensiliDataTable(false)
        MyBase.Tables.Add(Me.tableImportiStipendiMensili)
        Me.tableImportiStipendiPerAnno = New ImportiStipendiPerAnnoDataTable(false)
        MyBase.Tables.Add(Me.tableImportiStipendiPerAnno)
        Me.tableRiepilogoImportiStipendi = New RiepilogoImportiStipendiDataTable(false)
        MyBase.Tables.Add(Me.tableRiepilogoImportiStipendi)
        Me.tableImpStipMensPreruolo = New ImpStipMensPreruoloDataTable(false)
        MyBase.Tables.Add(Me.tableImpStipMensPreruolo)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportiStipendiMensili() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImportiStipendiPerAnno() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRiepilogoImportiStipendi() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeImpStipMensPreruolo() As Boolean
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
        Dim ds As DtsRiepilogoStipendi = New DtsRiepilogoStipendi()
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
        Me.ImportiStipendiMensili.TotaleColumn.Expression = "Stipendio+Vacanza+Aumento+Compenso_Ore_InPiu + AdPersonam"
        Me.ImportiStipendiMensili.CompensoAggiuntivoTotaleColumn.Expression = "CompensoAggiuntivo+Compenso_Ore_Aggiuntive"
        Me.ImportiStipendiMensili.TotaleComplessivoColumn.Expression = "Totale+CompensoAggiuntivoTotale+Contingenza"
        Me.ImportiStipendiMensili._18TotaleColumn.Expression = "Totale*0.18"
        Me.ImportiStipendiMensili.MaggioreColumn.Expression = "IIF( [18Totale] >  [CompensoAggiuntivoTotale], [18Totale], [CompensoAggiuntivoTotale]"& _ 
            ")"
        Me.ImportiStipendiMensili.TotaleEffettivoColumn.Expression = "(Stipendio+Vacanza+Aumento+ AdPersonam)*rapportoore+Compenso_Ore_InPiu"
        Me.ImportiStipendiMensili._18TotaleEffettivoColumn.Expression = "TotaleEffettivo*0.18"
        Me.ImportiStipendiMensili.CompensoAgg_Totale_EffettivoColumn.Expression = "CompensiAggiuntiviEffettivi+Compenso_Ore_Aggiuntive"
        Me.ImportiStipendiMensili.MaggioreEffettivoColumn.Expression = "IIF( [18TotaleEffettivo] >  [CompensoAgg_Totale_Effettivo], [18TotaleEffettivo], [Co"& _ 
            "mpensoAgg_Totale_Effettivo])"
        Me.ImportiStipendiPerAnno.TotaleColumn.Expression = "Stipendio+isnull(Contingenza,0)"
        Me.ImportiStipendiPerAnno._18StipendioColumn.Expression = "(Stipendio*18/100)"
        Me.ImportiStipendiPerAnno._18StipendioEffettivoColumn.Expression = "StipendioEffettivo*18/100"
        Me.RiepilogoImportiStipendi.OreInPiuColumn.Expression = "   isNUll(Orefatte,0)-isNUll(Orecontratto,0) "
        Me.ImpStipMensPreruolo.TotaleColumn.Expression = "Stipendio+Vacanza+Aumento+Compenso_Ore_InPiu + AdPersonam"
        Me.ImpStipMensPreruolo.CompensoAggiuntivoTotaleColumn.Expression = "CompensoAggiuntivo+Compenso_Ore_Aggiuntive"
        Me.ImpStipMensPreruolo.TotaleComplessivoColumn.Expression = "Totale+CompensoAggiuntivoTotale+Contingenza"
        Me.ImpStipMensPreruolo._18TotaleColumn.Expression = "Totale*0.18"
        Me.ImpStipMensPreruolo.MaggioreColumn.Expression = "IIF( [18Totale] >  [CompensoAggiuntivoTotale], [18Totale], [CompensoAggiuntivoTotale]"& _ 
            ")"
        Me.ImpStipMensPreruolo.TotaleEffettivoColumn.Expression = "(Stipendio+Vacanza+Aumento+ AdPersonam)*rapportoore+Compenso_Ore_InPiu"
        Me.ImpStipMensPreruolo._18TotaleEffettivoColumn.Expression = "TotaleEffettivo*0.18"
        Me.ImpStipMensPreruolo.CompensoAgg_Totale_EffettivoColumn.Expression = "CompensiAggiuntiviEffettivi+Compenso_Ore_Aggiuntive"
        Me.ImpStipMensPreruolo.MaggioreEffettivoColumn.Expression = "IIF( [18TotaleEffettivo] >  [CompensoAgg_Totale_Effettivo], [18TotaleEffettivo], [Co"& _ 
            "mpensoAgg_Totale_Effettivo])"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ImportiStipendiMensiliRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportiStipendiMensiliRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ImportiStipendiPerAnnoRowChangeEventHandler(ByVal sender As Object, ByVal e As ImportiStipendiPerAnnoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub RiepilogoImportiStipendiRowChangeEventHandler(ByVal sender As Object, ByVal e As RiepilogoImportiStipendiRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub ImpStipMensPreruoloRowChangeEventHandler(ByVal sender As Object, ByVal e As ImpStipMensPreruoloRowChangeEvent)
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImportiStipendiMensiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiStipendiMensiliRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "ImportiStipendiMensili"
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportiStipendiMensiliRow
            Get
                Return CType(Me.Rows(index),ImportiStipendiMensiliRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMensiliRowChanging As ImportiStipendiMensiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMensiliRowChanged As ImportiStipendiMensiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMensiliRowDeleting As ImportiStipendiMensiliRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiMensiliRowDeleted As ImportiStipendiMensiliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddImportiStipendiMensiliRow(ByVal row As ImportiStipendiMensiliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImportiStipendiMensiliRow( _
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
                    ByVal MaggioreEffettivo As Decimal) As ImportiStipendiMensiliRow
            Dim rowImportiStipendiMensiliRow As ImportiStipendiMensiliRow = CType(Me.NewRow,ImportiStipendiMensiliRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Mese, Ruolo, OrarioMansione, StipendioBase, Stipendio, Vacanza, Aumento, AdPersonam, Compenso_Ore_InPiu, Totale, Contingenza, CompensoAggiuntivo, Compenso_Ore_Aggiuntive, CompensoAggiuntivoTotale, TotaleComplessivo, _18Totale, Maggiore, OreFatte, RapportoOre, RapportoGiorni, StipendioEffettivo, ContingenzaEffettiva, CompensiAggiuntiviEffettivi, TotaleEffettivo, _18TotaleEffettivo, CompensoAgg_Totale_Effettivo, MaggioreEffettivo}
            rowImportiStipendiMensiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiStipendiMensiliRow)
            Return rowImportiStipendiMensiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImportiStipendiMensiliRow( _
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
                    ByVal CompensiAggiuntiviEffettivi As Decimal) As ImportiStipendiMensiliRow
            Dim rowImportiStipendiMensiliRow As ImportiStipendiMensiliRow = CType(Me.NewRow,ImportiStipendiMensiliRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Mese, Ruolo, OrarioMansione, StipendioBase, Stipendio, Vacanza, Aumento, AdPersonam, Compenso_Ore_InPiu, Nothing, Contingenza, CompensoAggiuntivo, Compenso_Ore_Aggiuntive, Nothing, Nothing, Nothing, Nothing, OreFatte, RapportoOre, RapportoGiorni, StipendioEffettivo, ContingenzaEffettiva, CompensiAggiuntiviEffettivi, Nothing, Nothing, Nothing, Nothing}
            rowImportiStipendiMensiliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImportiStipendiMensiliRow)
            Return rowImportiStipendiMensiliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceDipendeAnnoMese(ByVal CodiceDipende As String, ByVal Anno As Short, ByVal Mese As Short) As ImportiStipendiMensiliRow
            Return CType(Me.Rows.Find(New Object() {CodiceDipende, Anno, Mese}),ImportiStipendiMensiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImportiStipendiMensiliDataTable = CType(MyBase.Clone,ImportiStipendiMensiliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImportiStipendiMensiliDataTable()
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
        End Sub
        
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class RiepilogoImportiStipendiDataTable
        Inherits Global.System.Data.TypedTableBase(Of RiepilogoImportiStipendiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "RiepilogoImportiStipendi"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RiepilogoImportiStipendiRow
            Get
                Return CType(Me.Rows(index),RiepilogoImportiStipendiRow)
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImpStipMensPreruoloDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImpStipMensPreruoloRow)
        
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
            Me.TableName = "ImpStipMensPreruolo"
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpStipMensPreruoloRow
            Get
                Return CType(Me.Rows(index),ImpStipMensPreruoloRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruoloRowChanging As ImpStipMensPreruoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruoloRowChanged As ImpStipMensPreruoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruoloRowDeleting As ImpStipMensPreruoloRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImpStipMensPreruoloRowDeleted As ImpStipMensPreruoloRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddImpStipMensPreruoloRow(ByVal row As ImpStipMensPreruoloRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImpStipMensPreruoloRow( _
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
                    ByVal CompensoAggiuntivoEffettivo As Decimal) As ImpStipMensPreruoloRow
            Dim rowImpStipMensPreruoloRow As ImpStipMensPreruoloRow = CType(Me.NewRow,ImpStipMensPreruoloRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Mese, Ruolo, OrarioMansione, StipendioBase, Stipendio, Vacanza, Aumento, AdPersonam, Compenso_Ore_InPiu, Totale, Contingenza, CompensoAggiuntivo, Compenso_Ore_Aggiuntive, CompensoAggiuntivoTotale, TotaleComplessivo, _18Totale, Maggiore, OreFatte, RapportoOre, RapportoGiorni, StipendioEffettivo, ContingenzaEffettiva, CompensiAggiuntiviEffettivi, TotaleEffettivo, _18TotaleEffettivo, CompensoAgg_Totale_Effettivo, MaggioreEffettivo, CompensoAggiuntivoEffettivo}
            rowImpStipMensPreruoloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImpStipMensPreruoloRow)
            Return rowImpStipMensPreruoloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddImpStipMensPreruoloRow( _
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
                    ByVal CompensoAggiuntivoEffettivo As Decimal) As ImpStipMensPreruoloRow
            Dim rowImpStipMensPreruoloRow As ImpStipMensPreruoloRow = CType(Me.NewRow,ImpStipMensPreruoloRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, Anno, Mese, Ruolo, OrarioMansione, StipendioBase, Stipendio, Vacanza, Aumento, AdPersonam, Compenso_Ore_InPiu, Nothing, Contingenza, CompensoAggiuntivo, Compenso_Ore_Aggiuntive, Nothing, Nothing, Nothing, Nothing, OreFatte, RapportoOre, RapportoGiorni, StipendioEffettivo, ContingenzaEffettiva, CompensiAggiuntiviEffettivi, Nothing, Nothing, Nothing, Nothing, CompensoAggiuntivoEffettivo}
            rowImpStipMensPreruoloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImpStipMensPreruoloRow)
            Return rowImpStipMensPreruoloRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceDipendeAnnoMese(ByVal CodiceDipende As String, ByVal Anno As Short, ByVal Mese As Short) As ImpStipMensPreruoloRow
            Return CType(Me.Rows.Find(New Object() {CodiceDipende, Anno, Mese}),ImpStipMensPreruoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpStipMensPreruoloDataTable = CType(MyBase.Clone,ImpStipMensPreruoloDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpStipMensPreruoloDataTable()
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ImpStipMensPreruoloKey1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnAnno, Me.columnMese}, true))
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
        Public Function NewImpStipMensPreruoloRow() As ImpStipMensPreruoloRow
            Return CType(Me.NewRow,ImpStipMensPreruoloRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpStipMensPreruoloRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpStipMensPreruoloRow)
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
            RaiseEvent ImpStipMensPreruoloRowChanged(Me, New ImpStipMensPreruoloRowChangeEvent(CType(e.Row,ImpStipMensPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ImpStipMensPreruoloRowChanging(Me, New ImpStipMensPreruoloRowChangeEvent(CType(e.Row,ImpStipMensPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ImpStipMensPreruoloRowDeleted(Me, New ImpStipMensPreruoloRowChangeEvent(CType(e.Row,ImpStipMensPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ImpStipMensPreruoloRowDeleting(Me, New ImpStipMensPreruoloRowChangeEvent(CType(e.Row,ImpStipMensPreruoloRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveImpStipMensPreruoloRow(ByVal row As ImpStipMensPreruoloRow)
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
            attribute2.FixedValue = "ImpStipMensPreruoloDataTable"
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
    Partial Public Class ImportiStipendiMensiliRow
        Inherits Global.System.Data.DataRow
        
        Private tableImportiStipendiMensili As ImportiStipendiMensiliDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportiStipendiMensili = CType(Me.Table,ImportiStipendiMensiliDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mese() As Short
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.MeseColumn),Short)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.MeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruolo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.RuoloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ruolo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.RuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrarioMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.OrarioMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioMansione' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.OrarioMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.StipendioBaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.StipendioColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Vacanza() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.VacanzaColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Aumento() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.AumentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonam() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiMensili.AdPersonamColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Compenso_Ore_InPiu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.Compenso_Ore_InPiuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compenso_Ore_InPiu' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.Compenso_Ore_InPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.CompensoAggiuntivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.CompensoAggiuntivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Compenso_Ore_Aggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.Compenso_Ore_AggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compenso_Ore_Aggiuntive' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.Compenso_Ore_AggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivoTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.CompensoAggiuntivoTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivoTotale' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.CompensoAggiuntivoTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleComplessivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.TotaleComplessivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleComplessivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.TotaleComplessivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18Totale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili._18TotaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18Totale' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili._18TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Maggiore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.MaggioreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Maggiore' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.MaggioreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoGiorni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.RapportoGiorniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoGiorni' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.RapportoGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.StipendioEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioEffettivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.StipendioEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContingenzaEffettiva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.ContingenzaEffettivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContingenzaEffettiva' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.ContingenzaEffettivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensiAggiuntiviEffettivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.CompensiAggiuntiviEffettiviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAggiuntiviEffettivi' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.CompensiAggiuntiviEffettiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleEffettivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili._18TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18TotaleEffettivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili._18TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAgg_Totale_Effettivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.CompensoAgg_Totale_EffettivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAgg_Totale_Effettivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.CompensoAgg_Totale_EffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaggioreEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiMensili.MaggioreEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaggioreEffettivo' nella tabella 'ImportiStipendiMensili' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiMensili.MaggioreEffettivoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ImportiStipendiPerAnnoRow
        Inherits Global.System.Data.DataRow
        
        Private tableImportiStipendiPerAnno As ImportiStipendiPerAnnoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImportiStipendiPerAnno = CType(Me.Table,ImportiStipendiPerAnnoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableImportiStipendiPerAnno.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Return CType(Me(Me.tableImportiStipendiPerAnno.AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruolo() As Boolean
            Get
                Return CType(Me(Me.tableImportiStipendiPerAnno.RuoloColumn),Boolean)
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.RuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrarioMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.OrarioMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioMansione' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.OrarioMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiPerAnno.StipendioColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.CompensoAggiuntivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivo' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.CompensoAggiuntivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18Stipendio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno._18StipendioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18Stipendio' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno._18StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Maggiore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.MaggioreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Maggiore' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.MaggioreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Return CType(Me(Me.tableImportiStipendiPerAnno.StipendioBaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.StipendioEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioEffettivo' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.StipendioEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContingenzaEffettiva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.ContingenzaEffettivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContingenzaEffettiva' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.ContingenzaEffettivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivoEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.CompensoAggiuntivoEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivoEffettivo' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.CompensoAggiuntivoEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleEffettivo' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18StipendioEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno._18StipendioEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18StipendioEffettivo' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno._18StipendioEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaggioreEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImportiStipendiPerAnno.MaggioreEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaggioreEffettivo' nella tabella 'ImportiStipendiPerAnno' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportiStipendiPerAnno.MaggioreEffettivoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class RiepilogoImportiStipendiRow
        Inherits Global.System.Data.DataRow
        
        Private tableRiepilogoImportiStipendi As RiepilogoImportiStipendiDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRiepilogoImportiStipendi = CType(Me.Table,RiepilogoImportiStipendiDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceMotivazione() As Short
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi.CodiceMotivazioneColumn),Short)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CodiceMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoMotivazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.TipoMotivazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoMotivazione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.TipoMotivazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataCorrente() As Date
            Get
                Return CType(Me(Me.tableRiepilogoImportiStipendi.DataCorrenteColumn),Date)
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.DataCorrenteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruolo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.RuoloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ruolo' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.RuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AnnoClasseStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.AnnoClasseStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AnnoClasseStipendio' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.AnnoClasseStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClasseFunzione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ClasseFunzioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseFunzione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ClasseFunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PosizioneStipendio() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.PosizioneStipendioColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PosizioneStipendio' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.PosizioneStipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.MansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Mansione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.MansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreContratto() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreContrattoColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreContratto' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreContrattoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreInPiu() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreInPiuColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreInPiu' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreInPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreAggiuntive() As Short
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.OreAggiuntiveColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreAggiuntive' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.OreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.StipendioColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stipendio' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Funzione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.FunzioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Funzione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.FunzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoFisso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ImportoFissoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoFisso' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ImportoFissoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoOreAggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.CompensoOreAggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoOreAggiuntive' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CompensoOreAggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoOreInPiu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.CompensoOreInPiuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoOreInPiu' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.CompensoOreInPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Vacanza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.VacanzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Vacanza' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonam() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.AdPersonamColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AdPersonam' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Aumento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.AumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Aumento' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoAggiuntivoPensione() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoPensioneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoPensione' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ImportoAggiuntivoBuonuscita() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoBuonuscitaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoAggiuntivoBuonuscita' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.ImportoAggiuntivoBuonuscitaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Varia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.VariaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Varia' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.VariaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableRiepilogoImportiStipendi.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'RiepilogoImportiStipendi' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRiepilogoImportiStipendi.TotaleColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ImpStipMensPreruoloRow
        Inherits Global.System.Data.DataRow
        
        Private tableImpStipMensPreruolo As ImpStipMensPreruoloDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImpStipMensPreruolo = CType(Me.Table,ImpStipMensPreruoloDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CodiceDipende() As String
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.CodiceDipendeColumn),String)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.CodiceDipendeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Anno() As Short
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.AnnoColumn),Short)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.AnnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Mese() As Short
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.MeseColumn),Short)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.MeseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Ruolo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.RuoloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ruolo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.RuoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OrarioMansione() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.OrarioMansioneColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OrarioMansione' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.OrarioMansioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioBase() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.StipendioBaseColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.StipendioBaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Stipendio() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.StipendioColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.StipendioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Vacanza() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.VacanzaColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.VacanzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Aumento() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.AumentoColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.AumentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AdPersonam() As Decimal
            Get
                Return CType(Me(Me.tableImpStipMensPreruolo.AdPersonamColumn),Decimal)
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.AdPersonamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Compenso_Ore_InPiu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.Compenso_Ore_InPiuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compenso_Ore_InPiu' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.Compenso_Ore_InPiuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Totale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.TotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Totale' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Contingenza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.ContingenzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Contingenza' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.ContingenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.CompensoAggiuntivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.CompensoAggiuntivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Compenso_Ore_Aggiuntive() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.Compenso_Ore_AggiuntiveColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compenso_Ore_Aggiuntive' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.Compenso_Ore_AggiuntiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivoTotale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.CompensoAggiuntivoTotaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivoTotale' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.CompensoAggiuntivoTotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleComplessivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.TotaleComplessivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleComplessivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.TotaleComplessivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18Totale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo._18TotaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18Totale' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo._18TotaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Maggiore() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.MaggioreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Maggiore' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.MaggioreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property OreFatte() As Short
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.OreFatteColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OreFatte' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.OreFatteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoOre() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.RapportoOreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoOre' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.RapportoOreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property RapportoGiorni() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.RapportoGiorniColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RapportoGiorni' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.RapportoGiorniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StipendioEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.StipendioEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'StipendioEffettivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.StipendioEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ContingenzaEffettiva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.ContingenzaEffettivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ContingenzaEffettiva' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.ContingenzaEffettivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensiAggiuntiviEffettivi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.CompensiAggiuntiviEffettiviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensiAggiuntiviEffettivi' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.CompensiAggiuntiviEffettiviColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleEffettivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property _18TotaleEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo._18TotaleEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna '18TotaleEffettivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo._18TotaleEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAgg_Totale_Effettivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.CompensoAgg_Totale_EffettivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAgg_Totale_Effettivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.CompensoAgg_Totale_EffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MaggioreEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.MaggioreEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MaggioreEffettivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.MaggioreEffettivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property CompensoAggiuntivoEffettivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableImpStipMensPreruolo.CompensoAggiuntivoEffettivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CompensoAggiuntivoEffettivo' nella tabella 'ImpStipMensPreruolo' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImpStipMensPreruolo.CompensoAggiuntivoEffettivoColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Partial Public Class ImportiStipendiMensiliRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ImportiStipendiMensiliRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ImportiStipendiMensiliRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ImportiStipendiMensiliRow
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
    Partial Public Class ImportiStipendiPerAnnoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ImportiStipendiPerAnnoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ImportiStipendiPerAnnoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ImportiStipendiPerAnnoRow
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
    Partial Public Class RiepilogoImportiStipendiRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RiepilogoImportiStipendiRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As RiepilogoImportiStipendiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As RiepilogoImportiStipendiRow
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
    Partial Public Class ImpStipMensPreruoloRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ImpStipMensPreruoloRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New(ByVal row As ImpStipMensPreruoloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Row() As ImpStipMensPreruoloRow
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
