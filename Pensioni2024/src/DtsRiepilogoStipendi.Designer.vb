Option Strict Off
Option Explicit On

Partial Public Class DtsRiepilogoStipendi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImportiStipendiMensiliDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiStipendiMensiliRow)
        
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("ImportiStipendiMensiliKey1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnAnno, Me.columnMese}, true))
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewImportiStipendiMensiliRow() As ImportiStipendiMensiliRow
            Return CType(Me.NewRow,ImportiStipendiMensiliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImportiStipendiMensiliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImportiStipendiMensiliRow)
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
            If (Not (Me.ImportiStipendiMensiliRowChangedEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowChanged(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImportiStipendiMensiliRowChangingEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowChanging(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImportiStipendiMensiliRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowDeleted(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImportiStipendiMensiliRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImportiStipendiMensiliRowDeleting(Me, New ImportiStipendiMensiliRowChangeEvent(CType(e.Row,ImportiStipendiMensiliRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveImportiStipendiMensiliRow(ByVal row As ImportiStipendiMensiliRow)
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
            attribute2.FixedValue = "ImportiStipendiMensiliDataTable"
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
        
        Private Sub ImportiStipendiMensiliDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.TotaleColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImportiStipendiPerAnnoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ImportiStipendiPerAnnoRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnAnno As Global.System.Data.DataColumn
        
        Private columnRuolo As Global.System.Data.DataColumn
        
        Private columnOrarioMansione As Global.System.Data.DataColumn
        
        Private columnStipendio As Global.System.Data.DataColumn
        
        Private columnContingenza As Global.System.Data.DataColumn
        
        Private columnCompensoAggiuntivo As Global.System.Data.DataColumn
        
        Private columnTotale As Global.System.Data.DataColumn
        
        Private column18Stipendio As Global.System.Data.DataColumn
        
        Private columnMaggiore As Global.System.Data.DataColumn
        
        Private columnRapportoOre As Global.System.Data.DataColumn
        
        Private columnOreFatte As Global.System.Data.DataColumn
        
        Private columnStipendioBase As Global.System.Data.DataColumn
        
        Private columnStipendioEffettivo As Global.System.Data.DataColumn
        
        Private columnContingenzaEffettiva As Global.System.Data.DataColumn
        
        Private columnCompensoAggiuntivoEffettivo As Global.System.Data.DataColumn
        
        Private columnTotaleEffettivo As Global.System.Data.DataColumn
        
        Private column18StipendioEffettivo As Global.System.Data.DataColumn
        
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
            Me.TableName = "ImportiStipendiPerAnno"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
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
        Public ReadOnly Property StipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendio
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
        Public ReadOnly Property TotaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property _18StipendioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18Stipendio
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
        Public ReadOnly Property RapportoOreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOre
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
        Public ReadOnly Property StipendioBaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipendioBase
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
        Public ReadOnly Property CompensoAggiuntivoEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompensoAggiuntivoEffettivo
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
        Public ReadOnly Property _18StipendioEffettivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column18StipendioEffettivo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImportiStipendiPerAnnoRow
            Get
                Return CType(Me.Rows(index),ImportiStipendiPerAnnoRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiPerAnnoRowChanging As ImportiStipendiPerAnnoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiPerAnnoRowChanged As ImportiStipendiPerAnnoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiPerAnnoRowDeleting As ImportiStipendiPerAnnoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ImportiStipendiPerAnnoRowDeleted As ImportiStipendiPerAnnoRowChangeEventHandler
        
    End Class
    
End Class
