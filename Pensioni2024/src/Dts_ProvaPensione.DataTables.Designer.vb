'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Dts_ProvaPensione"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Dts_ProvaPensione
    Inherits Global.System.Data.DataSet
    
    Private tablePensione As PensioneDataTable
    
    Private tableBakPensioneIndap As BakPensioneIndapDataTable
    
    Private tableStipendioMedio As StipendioMedioDataTable
    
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
            If (Not (ds.Tables("StipendioMedio")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMedioDataTable(ds.Tables("StipendioMedio")))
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
    Public ReadOnly Property StipendioMedio() As StipendioMedioDataTable
        Get
            Return Me.tableStipendioMedio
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
        Dim cln As Dts_ProvaPensione = CType(MyBase.Clone,Dts_ProvaPensione)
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
            If (Not (ds.Tables("StipendioMedio")) Is Nothing) Then
                MyBase.Tables.Add(New StipendioMedioDataTable(ds.Tables("StipendioMedio")))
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
        Me.tableStipendioMedio = CType(MyBase.Tables("StipendioMedio"),StipendioMedioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStipendioMedio) Is Nothing) Then
                Me.tableStipendioMedio.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Dts_ProvaPensione"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Dts_ProvaPensione.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePensione = New PensioneDataTable(false)
        MyBase.Tables.Add(Me.tablePensione)
        Me.tableBakPensioneIndap = New BakPensioneIndapDataTable()
        MyBase.Tables.Add(Me.tableBakPensioneIndap)
        Me.tableStipendioMedio = New StipendioMedioDataTable()
        MyBase.Tables.Add(Me.tableStipendioMedio)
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
    Private Function ShouldSerializeStipendioMedio() As Boolean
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
        Dim ds As Dts_ProvaPensione = New Dts_ProvaPensione()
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
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub PensioneRowChangeEventHandler(ByVal sender As Object, ByVal e As PensioneRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub BakPensioneIndapRowChangeEventHandler(ByVal sender As Object, ByVal e As BakPensioneIndapRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Delegate Sub StipendioMedioRowChangeEventHandler(ByVal sender As Object, ByVal e As StipendioMedioRowChangeEvent)
    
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowChanging As PensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowChanged As PensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowDeleting As PensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PensioneRowDeleted As PensioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPensioneRow(ByVal row As PensioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPensioneRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCalcolo As Date,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataFineRetributivo As Date,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal PossibilitaPensione As Boolean,  _
                    ByVal TipoCalcolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal MesiMancantiPensione As Short,  _
                    ByVal PercentualeQuotaA As Single,  _
                    ByVal PercentualeQuotaB As Single,  _
                    ByVal PercentualeTotale As Single,  _
                    ByVal PercentualeIIS As Single,  _
                    ByVal PercentualeContributivo As Single,  _
                    ByVal PercentualeOrfani As Single,  _
                    ByVal PercentualePrivilegiata As Single,  _
                    ByVal PercentualeLegge95 As Single,  _
                    ByVal PercentualeRiduzione As Single,  _
                    ByVal PercentualeDetrazioni As Decimal,  _
                    ByVal RapportoOreGiorni As Single,  _
                    ByVal StipendioRiferimentoQuotaA As Decimal,  _
                    ByVal StipendioRiferimentoQuotaAMensile As Decimal,  _
                    ByVal StipendioFinaleQuotaA As Decimal,  _
                    ByVal StipendioFinaleQuotaAMensile As Decimal,  _
                    ByVal StipendioMedioQuotaB As Decimal,  _
                    ByVal StipendioMedioQuotaBMensile As Decimal,  _
                    ByVal StipendioFinaleQuotaB As Decimal,  _
                    ByVal StipendioFinaleQuotaBMensile As Decimal,  _
                    ByVal ImpIIS As Decimal,  _
                    ByVal ImpPensIIS As Decimal,  _
                    ByVal ImpPensQuotaA As Decimal,  _
                    ByVal ImpPensQuotaAMensile As Decimal,  _
                    ByVal ImpPensQuotaB As Decimal,  _
                    ByVal ImpPensQuotaBMensile As Decimal,  _
                    ByVal ImpPensQuotaB1 As Decimal,  _
                    ByVal ImpTotRetributivo As Decimal,  _
                    ByVal ImpMontanteContributivo As Decimal,  _
                    ByVal ImpMontanteContributivoMensile As Decimal,  _
                    ByVal ImpPensContributivo As Decimal,  _
                    ByVal ImpPensContributivoMensile As Decimal,  _
                    ByVal ImpMedInabContributivo As Decimal,  _
                    ByVal ImpPensioneTotaleLorda As Decimal,  _
                    ByVal ImpMontanteContributivoInabilita As Decimal,  _
                    ByVal ImpBasePensionabile As Decimal,  _
                    ByVal ImpPensionePrivilegiata As Decimal,  _
                    ByVal ImpBasePensionabile80 As Decimal,  _
                    ByVal ImpBasePartTime As Decimal,  _
                    ByVal ImpDetrazPartTime As Decimal,  _
                    ByVal ImpBaseOrfani As Decimal,  _
                    ByVal ImpAggiuntaOrfani As Decimal,  _
                    ByVal TipoDetrazioni As String,  _
                    ByVal ImpBaseDetrazioni As Decimal,  _
                    ByVal ImpDetrazioni As Decimal,  _
                    ByVal ImpBaseLegge95 As Decimal,  _
                    ByVal ImpDetrazLegge95 As Decimal,  _
                    ByVal ImpPensioneTotaleRidotta As Decimal,  _
                    ByVal ImponibileIrpef As Decimal,  _
                    ByVal DetLavDip As Decimal,  _
                    ByVal DetConiuge As Decimal,  _
                    ByVal DetFigli As Decimal,  _
                    ByVal DetAltriFam As Decimal,  _
                    ByVal DeduzBase As Decimal,  _
                    ByVal DedFam As Decimal,  _
                    ByVal IrpefSuPens As Decimal,  _
                    ByVal IrpefRegionale As Decimal,  _
                    ByVal IrpefLordo As Decimal,  _
                    ByVal ImpPensioneNetta As Decimal,  _
                    ByVal StipRif92 As Decimal,  _
                    ByVal PercStip92 As Single,  _
                    ByVal StipFinale92 As Decimal,  _
                    ByVal StipMedio As Decimal,  _
                    ByVal PercMedio As Decimal,  _
                    ByVal StipMedioFinale As Decimal,  _
                    ByVal PercIIS As Single,  _
                    ByVal PercStipTotale As Single) As PensioneRow
            Dim rowPensioneRow As PensioneRow = CType(Me.NewRow,PensioneRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCalcolo, DataPensione, DataCessazione, DataFineRetributivo, DataInizioContributivo, PossibilitaPensione, TipoCalcolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, AnniPensione, MesiPensione, MesiMancantiPensione, PercentualeQuotaA, PercentualeQuotaB, PercentualeTotale, PercentualeIIS, PercentualeContributivo, PercentualeOrfani, PercentualePrivilegiata, PercentualeLegge95, PercentualeRiduzione, PercentualeDetrazioni, RapportoOreGiorni, StipendioRiferimentoQuotaA, StipendioRiferimentoQuotaAMensile, StipendioFinaleQuotaA, StipendioFinaleQuotaAMensile, StipendioMedioQuotaB, StipendioMedioQuotaBMensile, StipendioFinaleQuotaB, StipendioFinaleQuotaBMensile, ImpIIS, ImpPensIIS, ImpPensQuotaA, ImpPensQuotaAMensile, ImpPensQuotaB, ImpPensQuotaBMensile, ImpPensQuotaB1, ImpTotRetributivo, ImpMontanteContributivo, ImpMontanteContributivoMensile, ImpPensContributivo, ImpPensContributivoMensile, ImpMedInabContributivo, ImpPensioneTotaleLorda, ImpMontanteContributivoInabilita, ImpBasePensionabile, ImpPensionePrivilegiata, ImpBasePensionabile80, ImpBasePartTime, ImpDetrazPartTime, ImpBaseOrfani, ImpAggiuntaOrfani, TipoDetrazioni, ImpBaseDetrazioni, ImpDetrazioni, ImpBaseLegge95, ImpDetrazLegge95, ImpPensioneTotaleRidotta, ImponibileIrpef, DetLavDip, DetConiuge, DetFigli, DetAltriFam, DeduzBase, DedFam, IrpefSuPens, IrpefRegionale, IrpefLordo, ImpPensioneNetta, StipRif92, PercStip92, StipFinale92, StipMedio, PercMedio, StipMedioFinale, PercIIS, PercStipTotale}
            rowPensioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPensioneRow)
            Return rowPensioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPensioneRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCalcolo As Date,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataFineRetributivo As Date,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal PossibilitaPensione As Boolean,  _
                    ByVal TipoCalcolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal MesiMancantiPensione As Short,  _
                    ByVal PercentualeQuotaA As Single,  _
                    ByVal PercentualeQuotaB As Single,  _
                    ByVal PercentualeTotale As Single,  _
                    ByVal PercentualeIIS As Single,  _
                    ByVal PercentualeContributivo As Single,  _
                    ByVal PercentualeOrfani As Single,  _
                    ByVal PercentualePrivilegiata As Single,  _
                    ByVal PercentualeLegge95 As Single,  _
                    ByVal PercentualeRiduzione As Single,  _
                    ByVal PercentualeDetrazioni As Decimal,  _
                    ByVal RapportoOreGiorni As Single,  _
                    ByVal StipendioRiferimentoQuotaA As Decimal,  _
                    ByVal StipendioFinaleQuotaA As Decimal,  _
                    ByVal StipendioMedioQuotaB As Decimal,  _
                    ByVal StipendioFinaleQuotaB As Decimal,  _
                    ByVal ImpIIS As Decimal,  _
                    ByVal ImpPensIIS As Decimal,  _
                    ByVal ImpPensQuotaA As Decimal,  _
                    ByVal ImpPensQuotaB As Decimal,  _
                    ByVal ImpPensQuotaB1 As Decimal,  _
                    ByVal ImpTotRetributivo As Decimal,  _
                    ByVal ImpMontanteContributivo As Decimal,  _
                    ByVal ImpPensContributivo As Decimal,  _
                    ByVal ImpMedInabContributivo As Decimal,  _
                    ByVal ImpPensioneTotaleLorda As Decimal,  _
                    ByVal ImpMontanteContributivoInabilita As Decimal,  _
                    ByVal ImpBasePensionabile As Decimal,  _
                    ByVal ImpPensionePrivilegiata As Decimal,  _
                    ByVal ImpBasePensionabile80 As Decimal,  _
                    ByVal ImpBasePartTime As Decimal,  _
                    ByVal ImpDetrazPartTime As Decimal,  _
                    ByVal ImpBaseOrfani As Decimal,  _
                    ByVal ImpAggiuntaOrfani As Decimal,  _
                    ByVal TipoDetrazioni As String,  _
                    ByVal ImpBaseDetrazioni As Decimal,  _
                    ByVal ImpDetrazioni As Decimal,  _
                    ByVal ImpBaseLegge95 As Decimal,  _
                    ByVal ImpDetrazLegge95 As Decimal,  _
                    ByVal ImpPensioneTotaleRidotta As Decimal,  _
                    ByVal ImponibileIrpef As Decimal,  _
                    ByVal DetLavDip As Decimal,  _
                    ByVal DetConiuge As Decimal,  _
                    ByVal DetFigli As Decimal,  _
                    ByVal DetAltriFam As Decimal,  _
                    ByVal DeduzBase As Decimal,  _
                    ByVal DedFam As Decimal,  _
                    ByVal IrpefSuPens As Decimal,  _
                    ByVal IrpefRegionale As Decimal,  _
                    ByVal IrpefLordo As Decimal,  _
                    ByVal ImpPensioneNetta As Decimal,  _
                    ByVal StipRif92 As Decimal,  _
                    ByVal PercStip92 As Single,  _
                    ByVal StipFinale92 As Decimal,  _
                    ByVal StipMedio As Decimal,  _
                    ByVal PercMedio As Decimal,  _
                    ByVal StipMedioFinale As Decimal,  _
                    ByVal PercIIS As Single,  _
                    ByVal PercStipTotale As Single) As PensioneRow
            Dim rowPensioneRow As PensioneRow = CType(Me.NewRow,PensioneRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCalcolo, DataPensione, DataCessazione, DataFineRetributivo, DataInizioContributivo, PossibilitaPensione, TipoCalcolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, AnniPensione, MesiPensione, MesiMancantiPensione, PercentualeQuotaA, PercentualeQuotaB, PercentualeTotale, PercentualeIIS, PercentualeContributivo, PercentualeOrfani, PercentualePrivilegiata, PercentualeLegge95, PercentualeRiduzione, PercentualeDetrazioni, RapportoOreGiorni, StipendioRiferimentoQuotaA, Nothing, StipendioFinaleQuotaA, Nothing, StipendioMedioQuotaB, Nothing, StipendioFinaleQuotaB, Nothing, ImpIIS, ImpPensIIS, ImpPensQuotaA, Nothing, ImpPensQuotaB, Nothing, ImpPensQuotaB1, ImpTotRetributivo, ImpMontanteContributivo, Nothing, ImpPensContributivo, Nothing, ImpMedInabContributivo, ImpPensioneTotaleLorda, ImpMontanteContributivoInabilita, ImpBasePensionabile, ImpPensionePrivilegiata, ImpBasePensionabile80, ImpBasePartTime, ImpDetrazPartTime, ImpBaseOrfani, ImpAggiuntaOrfani, TipoDetrazioni, ImpBaseDetrazioni, ImpDetrazioni, ImpBaseLegge95, ImpDetrazLegge95, ImpPensioneTotaleRidotta, ImponibileIrpef, DetLavDip, DetConiuge, DetFigli, DetAltriFam, DeduzBase, DedFam, IrpefSuPens, IrpefRegionale, IrpefLordo, ImpPensioneNetta, StipRif92, PercStip92, StipFinale92, StipMedio, PercMedio, StipMedioFinale, PercIIS, PercStipTotale}
            rowPensioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPensioneRow)
            Return rowPensioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PensioneDataTable = CType(MyBase.Clone,PensioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PensioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PensioneRowDeleted(Me, New PensioneRowChangeEvent(CType(e.Row,PensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PensioneRowDeleting(Me, New PensioneRowChangeEvent(CType(e.Row,PensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemovePensioneRow(ByVal row As PensioneRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Dts_ProvaPensione = New Dts_ProvaPensione()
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
            attribute2.FixedValue = "PensioneDataTable"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event BakPensioneIndapRowDeleted As BakPensioneIndapRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddBakPensioneIndapRow(ByVal row As BakPensioneIndapRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddBakPensioneIndapRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCalcolo As Date,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataContributivo As Date,  _
                    ByVal PossibilitaPensione As Boolean,  _
                    ByVal TipoCalcolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal MesiMancantiPensione As Short,  _
                    ByVal PercentualeQuotaA As Single,  _
                    ByVal PercentualeQuotaB As Single,  _
                    ByVal PercentualeTotale As Single,  _
                    ByVal PercentualeIIS As Single,  _
                    ByVal PercentualeContributivo As Single,  _
                    ByVal PercentualeOrfani As Single,  _
                    ByVal PercentualePrivilegiata As Single,  _
                    ByVal PercentualeLegge95 As Single,  _
                    ByVal PercentualeRiduzione As Single,  _
                    ByVal PercentualeDetrazioni As Decimal,  _
                    ByVal RapportoOreGiorni As Single,  _
                    ByVal StipendioRiferimentoQuotaA As Decimal,  _
                    ByVal StipendioFinaleQuotaA As Decimal,  _
                    ByVal StipendioMedioQuotaB As Decimal,  _
                    ByVal StipendioFinaleQuotaB As Decimal,  _
                    ByVal ImpIIS As Decimal,  _
                    ByVal ImpPensIIS As Decimal,  _
                    ByVal ImpPensQuotaA As Decimal,  _
                    ByVal ImpPensQuotaB As Decimal,  _
                    ByVal ImpTotRetributivo As Decimal,  _
                    ByVal ImpMontanteContributivo As Decimal,  _
                    ByVal ImpPensContributivo As Decimal,  _
                    ByVal ImpMedInabContributivo As Decimal,  _
                    ByVal ImpPensioneTotaleLorda As Decimal,  _
                    ByVal MontanteContributivoInabilità As Decimal,  _
                    ByVal ImpBasePensionabile As Decimal,  _
                    ByVal ImpPensionePrivilegiata As Decimal,  _
                    ByVal ImpBasePensionabile80 As Decimal,  _
                    ByVal ImpBasePartTime As Decimal,  _
                    ByVal ImpDetrazPartTime As Decimal,  _
                    ByVal ImpBaseOrfani As Decimal,  _
                    ByVal ImpAggiuntaOrfani As Decimal,  _
                    ByVal TipoDetrazioni As String,  _
                    ByVal ImpBaseDetrazioni As Decimal,  _
                    ByVal ImpDetrazioni As Decimal,  _
                    ByVal ImpBaseLegge95 As Decimal,  _
                    ByVal ImpDetrazLegge95 As Decimal,  _
                    ByVal ImpPensioneTotaleRidotta As Decimal,  _
                    ByVal StipRif92 As Decimal,  _
                    ByVal PercStip92 As Single,  _
                    ByVal StipFinale92 As Decimal,  _
                    ByVal StipMedio As Decimal,  _
                    ByVal PercMedio As Decimal,  _
                    ByVal StipMedioFinale As Decimal,  _
                    ByVal PercIIS As Single,  _
                    ByVal PercStipTotale As Single) As BakPensioneIndapRow
            Dim rowBakPensioneIndapRow As BakPensioneIndapRow = CType(Me.NewRow,BakPensioneIndapRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCalcolo, DataPensione, DataCessazione, DataContributivo, PossibilitaPensione, TipoCalcolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, AnniPensione, MesiPensione, MesiMancantiPensione, PercentualeQuotaA, PercentualeQuotaB, PercentualeTotale, PercentualeIIS, PercentualeContributivo, PercentualeOrfani, PercentualePrivilegiata, PercentualeLegge95, PercentualeRiduzione, PercentualeDetrazioni, RapportoOreGiorni, StipendioRiferimentoQuotaA, StipendioFinaleQuotaA, StipendioMedioQuotaB, StipendioFinaleQuotaB, ImpIIS, ImpPensIIS, ImpPensQuotaA, ImpPensQuotaB, ImpTotRetributivo, ImpMontanteContributivo, ImpPensContributivo, ImpMedInabContributivo, ImpPensioneTotaleLorda, MontanteContributivoInabilità, ImpBasePensionabile, ImpPensionePrivilegiata, ImpBasePensionabile80, ImpBasePartTime, ImpDetrazPartTime, ImpBaseOrfani, ImpAggiuntaOrfani, TipoDetrazioni, ImpBaseDetrazioni, ImpDetrazioni, ImpBaseLegge95, ImpDetrazLegge95, ImpPensioneTotaleRidotta, StipRif92, PercStip92, StipFinale92, StipMedio, PercMedio, StipMedioFinale, PercIIS, PercStipTotale}
            rowBakPensioneIndapRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBakPensioneIndapRow)
            Return rowBakPensioneIndapRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BakPensioneIndapDataTable = CType(MyBase.Clone,BakPensioneIndapDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BakPensioneIndapDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataCalcolo = MyBase.Columns("DataCalcolo")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
            Me.columnDataContributivo = MyBase.Columns("DataContributivo")
            Me.columnPossibilitaPensione = MyBase.Columns("PossibilitaPensione")
            Me.columnTipoCalcolo = MyBase.Columns("TipoCalcolo")
            Me.columnTipoPensione = MyBase.Columns("TipoPensione")
            Me.columnTipoCalcoloPensione = MyBase.Columns("TipoCalcoloPensione")
            Me.columnOpzioneTuttoContributivo = MyBase.Columns("OpzioneTuttoContributivo")
            Me.columnAnniPensione = MyBase.Columns("AnniPensione")
            Me.columnMesiPensione = MyBase.Columns("MesiPensione")
            Me.columnMesiMancantiPensione = MyBase.Columns("MesiMancantiPensione")
            Me.columnPercentualeQuotaA = MyBase.Columns("PercentualeQuotaA")
            Me.columnPercentualeQuotaB = MyBase.Columns("PercentualeQuotaB")
            Me.columnPercentualeTotale = MyBase.Columns("PercentualeTotale")
            Me.columnPercentualeIIS = MyBase.Columns("PercentualeIIS")
            Me.columnPercentualeContributivo = MyBase.Columns("PercentualeContributivo")
            Me.columnPercentualeOrfani = MyBase.Columns("PercentualeOrfani")
            Me.columnPercentualePrivilegiata = MyBase.Columns("PercentualePrivilegiata")
            Me.columnPercentualeLegge95 = MyBase.Columns("PercentualeLegge95")
            Me.columnPercentualeRiduzione = MyBase.Columns("PercentualeRiduzione")
            Me.columnPercentualeDetrazioni = MyBase.Columns("PercentualeDetrazioni")
            Me.columnRapportoOreGiorni = MyBase.Columns("RapportoOreGiorni")
            Me.columnStipendioRiferimentoQuotaA = MyBase.Columns("StipendioRiferimentoQuotaA")
            Me.columnStipendioFinaleQuotaA = MyBase.Columns("StipendioFinaleQuotaA")
            Me.columnStipendioMedioQuotaB = MyBase.Columns("StipendioMedioQuotaB")
            Me.columnStipendioFinaleQuotaB = MyBase.Columns("StipendioFinaleQuotaB")
            Me.columnImpIIS = MyBase.Columns("ImpIIS")
            Me.columnImpPensIIS = MyBase.Columns("ImpPensIIS")
            Me.columnImpPensQuotaA = MyBase.Columns("ImpPensQuotaA")
            Me.columnImpPensQuotaB = MyBase.Columns("ImpPensQuotaB")
            Me.columnImpTotRetributivo = MyBase.Columns("ImpTotRetributivo")
            Me.columnImpMontanteContributivo = MyBase.Columns("ImpMontanteContributivo")
            Me.columnImpPensContributivo = MyBase.Columns("ImpPensContributivo")
            Me.columnImpMedInabContributivo = MyBase.Columns("ImpMedInabContributivo")
            Me.columnImpPensioneTotaleLorda = MyBase.Columns("ImpPensioneTotaleLorda")
            Me.columnMontanteContributivoInabilità = MyBase.Columns("MontanteContributivoInabilità")
            Me.columnImpBasePensionabile = MyBase.Columns("ImpBasePensionabile")
            Me.columnImpPensionePrivilegiata = MyBase.Columns("ImpPensionePrivilegiata")
            Me.columnImpBasePensionabile80 = MyBase.Columns("ImpBasePensionabile80")
            Me.columnImpBasePartTime = MyBase.Columns("ImpBasePartTime")
            Me.columnImpDetrazPartTime = MyBase.Columns("ImpDetrazPartTime")
            Me.columnImpBaseOrfani = MyBase.Columns("ImpBaseOrfani")
            Me.columnImpAggiuntaOrfani = MyBase.Columns("ImpAggiuntaOrfani")
            Me.columnTipoDetrazioni = MyBase.Columns("TipoDetrazioni")
            Me.columnImpBaseDetrazioni = MyBase.Columns("ImpBaseDetrazioni")
            Me.columnImpDetrazioni = MyBase.Columns("ImpDetrazioni")
            Me.columnImpBaseLegge95 = MyBase.Columns("ImpBaseLegge95")
            Me.columnImpDetrazLegge95 = MyBase.Columns("ImpDetrazLegge95")
            Me.columnImpPensioneTotaleRidotta = MyBase.Columns("ImpPensioneTotaleRidotta")
            Me.columnStipRif92 = MyBase.Columns("StipRif92")
            Me.columnPercStip92 = MyBase.Columns("PercStip92")
            Me.columnStipFinale92 = MyBase.Columns("StipFinale92")
            Me.columnStipMedio = MyBase.Columns("StipMedio")
            Me.columnPercMedio = MyBase.Columns("PercMedio")
            Me.columnStipMedioFinale = MyBase.Columns("StipMedioFinale")
            Me.columnPercIIS = MyBase.Columns("PercIIS")
            Me.columnPercStipTotale = MyBase.Columns("PercStipTotale")
        End Sub
        
    End Class
    
    Partial Public Class StipendioMedioDataTable
        Inherits Global.System.Data.TypedTableBase(Of StipendioMedioRow)
        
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
            Dim ds As Dts_ProvaPensione = New Dts_ProvaPensione()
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
        Public Property DataCessazione() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.DataCessazioneColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataCessazione' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.DataCessazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DataContributivo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.DataContributivoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataContributivo' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.DataContributivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PossibilitaPensione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.PossibilitaPensioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PossibilitaPensione' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.PossibilitaPensioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TipoPensione() As String
            Get
                Try 
                    Return CType(Me(Me.tableBakPensioneIndap.TipoPensioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoPensione' nella tabella 'BakPensioneIndap' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBakPensioneIndap.TipoPensioneColumn) = value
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
    
End Class
