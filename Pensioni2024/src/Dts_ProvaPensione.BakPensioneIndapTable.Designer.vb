Option Strict Off
Option Explicit On

Partial Public Class Dts_ProvaPensione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BakPensioneIndapDataTable
        Inherits Global.System.Data.TypedTableBase(Of BakPensioneIndapRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataCalcolo = New Global.System.Data.DataColumn("DataCalcolo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCalcolo)
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnDataCessazione = New Global.System.Data.DataColumn("DataCessazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCessazione)
            Me.columnDataContributivo = New Global.System.Data.DataColumn("DataContributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataContributivo)
            Me.columnPossibilitaPensione = New Global.System.Data.DataColumn("PossibilitaPensione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPossibilitaPensione)
            Me.columnTipoCalcolo = New Global.System.Data.DataColumn("TipoCalcolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcolo)
            Me.columnTipoPensione = New Global.System.Data.DataColumn("TipoPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPensione)
            Me.columnTipoCalcoloPensione = New Global.System.Data.DataColumn("TipoCalcoloPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloPensione)
            Me.columnOpzioneTuttoContributivo = New Global.System.Data.DataColumn("OpzioneTuttoContributivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneTuttoContributivo)
            Me.columnAnniPensione = New Global.System.Data.DataColumn("AnniPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione)
            Me.columnMesiPensione = New Global.System.Data.DataColumn("MesiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione)
            Me.columnMesiMancantiPensione = New Global.System.Data.DataColumn("MesiMancantiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMancantiPensione)
            Me.columnPercentualeQuotaA = New Global.System.Data.DataColumn("PercentualeQuotaA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeQuotaA)
            Me.columnPercentualeQuotaB = New Global.System.Data.DataColumn("PercentualeQuotaB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeQuotaB)
            Me.columnPercentualeTotale = New Global.System.Data.DataColumn("PercentualeTotale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeTotale)
            Me.columnPercentualeIIS = New Global.System.Data.DataColumn("PercentualeIIS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeIIS)
            Me.columnPercentualeContributivo = New Global.System.Data.DataColumn("PercentualeContributivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeContributivo)
            Me.columnPercentualeOrfani = New Global.System.Data.DataColumn("PercentualeOrfani", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeOrfani)
            Me.columnPercentualePrivilegiata = New Global.System.Data.DataColumn("PercentualePrivilegiata", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualePrivilegiata)
            Me.columnPercentualeLegge95 = New Global.System.Data.DataColumn("PercentualeLegge95", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeLegge95)
            Me.columnPercentualeRiduzione = New Global.System.Data.DataColumn("PercentualeRiduzione", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeRiduzione)
            Me.columnPercentualeDetrazioni = New Global.System.Data.DataColumn("PercentualeDetrazioni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentualeDetrazioni)
            Me.columnRapportoOreGiorni = New Global.System.Data.DataColumn("RapportoOreGiorni", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOreGiorni)
            Me.columnStipendioRiferimentoQuotaA = New Global.System.Data.DataColumn("StipendioRiferimentoQuotaA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioRiferimentoQuotaA)
            Me.columnStipendioFinaleQuotaA = New Global.System.Data.DataColumn("StipendioFinaleQuotaA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioFinaleQuotaA)
            Me.columnStipendioMedioQuotaB = New Global.System.Data.DataColumn("StipendioMedioQuotaB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioMedioQuotaB)
            Me.columnStipendioFinaleQuotaB = New Global.System.Data.DataColumn("StipendioFinaleQuotaB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioFinaleQuotaB)
            Me.columnImpIIS = New Global.System.Data.DataColumn("ImpIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIIS)
            Me.columnImpPensIIS = New Global.System.Data.DataColumn("ImpPensIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensIIS)
            Me.columnImpPensQuotaA = New Global.System.Data.DataColumn("ImpPensQuotaA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaA)
            Me.columnImpPensQuotaB = New Global.System.Data.DataColumn("ImpPensQuotaB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaB)
            Me.columnImpTotRetributivo = New Global.System.Data.DataColumn("ImpTotRetributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTotRetributivo)
            Me.columnImpMontanteContributivo = New Global.System.Data.DataColumn("ImpMontanteContributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMontanteContributivo)
            Me.columnImpPensContributivo = New Global.System.Data.DataColumn("ImpPensContributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensContributivo)
            Me.columnImpMedInabContributivo = New Global.System.Data.DataColumn("ImpMedInabContributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMedInabContributivo)
            Me.columnImpPensioneTotaleLorda = New Global.System.Data.DataColumn("ImpPensioneTotaleLorda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensioneTotaleLorda)
            Me.columnMontanteContributivoInabilità = New Global.System.Data.DataColumn("MontanteContributivoInabilità", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontanteContributivoInabilità)
            Me.columnImpBasePensionabile = New Global.System.Data.DataColumn("ImpBasePensionabile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBasePensionabile)
            Me.columnImpPensionePrivilegiata = New Global.System.Data.DataColumn("ImpPensionePrivilegiata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensionePrivilegiata)
            Me.columnImpBasePensionabile80 = New Global.System.Data.DataColumn("ImpBasePensionabile80", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBasePensionabile80)
            Me.columnImpBasePartTime = New Global.System.Data.DataColumn("ImpBasePartTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBasePartTime)
            Me.columnImpDetrazPartTime = New Global.System.Data.DataColumn("ImpDetrazPartTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpDetrazPartTime)
            Me.columnImpBaseOrfani = New Global.System.Data.DataColumn("ImpBaseOrfani", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBaseOrfani)
            Me.columnImpAggiuntaOrfani = New Global.System.Data.DataColumn("ImpAggiuntaOrfani", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpAggiuntaOrfani)
            Me.columnTipoDetrazioni = New Global.System.Data.DataColumn("TipoDetrazioni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoDetrazioni)
            Me.columnImpBaseDetrazioni = New Global.System.Data.DataColumn("ImpBaseDetrazioni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBaseDetrazioni)
            Me.columnImpDetrazioni = New Global.System.Data.DataColumn("ImpDetrazioni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpDetrazioni)
            Me.columnImpBaseLegge95 = New Global.System.Data.DataColumn("ImpBaseLegge95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpBaseLegge95)
            Me.columnImpDetrazLegge95 = New Global.System.Data.DataColumn("ImpDetrazLegge95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpDetrazLegge95)
            Me.columnImpPensioneTotaleRidotta = New Global.System.Data.DataColumn("ImpPensioneTotaleRidotta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensioneTotaleRidotta)
            Me.columnStipRif92 = New Global.System.Data.DataColumn("StipRif92", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipRif92)
            Me.columnPercStip92 = New Global.System.Data.DataColumn("PercStip92", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercStip92)
            Me.columnStipFinale92 = New Global.System.Data.DataColumn("StipFinale92", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipFinale92)
            Me.columnStipMedio = New Global.System.Data.DataColumn("StipMedio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipMedio)
            Me.columnPercMedio = New Global.System.Data.DataColumn("PercMedio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercMedio)
            Me.columnStipMedioFinale = New Global.System.Data.DataColumn("StipMedioFinale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipMedioFinale)
            Me.columnPercIIS = New Global.System.Data.DataColumn("PercIIS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercIIS)
            Me.columnPercStipTotale = New Global.System.Data.DataColumn("PercStipTotale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercStipTotale)
            Me.columnCodiceDipende.MaxLength = 10
            Me.columnTipoPensione.MaxLength = 130
            Me.columnTipoCalcoloPensione.MaxLength = 130
            Me.columnAnniPensione.DefaultValue = CType(0,Short)
            Me.columnMesiPensione.DefaultValue = CType(0,Short)
            Me.columnMesiMancantiPensione.DefaultValue = CType(0,Short)
            Me.columnPercentualeQuotaA.DefaultValue = CType(0,Single)
            Me.columnPercentualeQuotaB.DefaultValue = CType(0,Single)
            Me.columnPercentualeTotale.DefaultValue = CType(0,Single)
            Me.columnPercentualeIIS.DefaultValue = CType(0,Single)
            Me.columnPercentualeContributivo.DefaultValue = CType(0,Single)
            Me.columnPercentualeOrfani.DefaultValue = CType(0,Single)
            Me.columnPercentualePrivilegiata.DefaultValue = CType(0,Single)
            Me.columnPercentualeLegge95.DefaultValue = CType(0,Single)
            Me.columnPercentualeRiduzione.DefaultValue = CType(0,Single)
            Me.columnPercentualeDetrazioni.DefaultValue = System.Decimal.Zero
            Me.columnImpBaseOrfani.DefaultValue = System.Decimal.Zero
            Me.columnImpAggiuntaOrfani.DefaultValue = System.Decimal.Zero
            Me.columnImpBaseDetrazioni.DefaultValue = System.Decimal.Zero
            Me.columnImpDetrazioni.DefaultValue = System.Decimal.Zero
            Me.columnStipRif92.DefaultValue = System.Decimal.Zero
            Me.columnPercStip92.DefaultValue = CType(0,Single)
            Me.columnStipFinale92.DefaultValue = System.Decimal.Zero
            Me.columnStipMedio.DefaultValue = System.Decimal.Zero
            Me.columnPercMedio.DefaultValue = System.Decimal.Zero
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewBakPensioneIndapRow() As BakPensioneIndapRow
            Return CType(Me.NewRow,BakPensioneIndapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BakPensioneIndapRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BakPensioneIndapRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BakPensioneIndapRowChanged(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BakPensioneIndapRowChanging(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BakPensioneIndapRowDeleted(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BakPensioneIndapRowDeleting(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBakPensioneIndapRow(ByVal row As BakPensioneIndapRow)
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
        
    End Class
    
End Class
