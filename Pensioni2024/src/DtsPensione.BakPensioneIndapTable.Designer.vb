Partial Public Class DtsPensione
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BakPensioneIndapDataTable
        Inherits Global.System.Data.TypedTableBase(Of BakPensioneIndapRow)
        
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
            Me.columnPercentualeDetrazioni.DefaultValue = CType(0,Decimal)
            Me.columnImpBaseOrfani.DefaultValue = CType(0,Decimal)
            Me.columnImpAggiuntaOrfani.DefaultValue = CType(0,Decimal)
            Me.columnImpBaseDetrazioni.DefaultValue = CType(0,Decimal)
            Me.columnImpDetrazioni.DefaultValue = CType(0,Decimal)
            Me.columnStipRif92.DefaultValue = CType(0,Decimal)
            Me.columnPercStip92.DefaultValue = CType(0,Single)
            Me.columnStipFinale92.DefaultValue = CType(0,Decimal)
            Me.columnStipMedio.DefaultValue = CType(0,Decimal)
            Me.columnPercMedio.DefaultValue = CType(0,Decimal)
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
            If (Not (Me.BakPensioneIndapRowChangedEvent) Is Nothing) Then
                RaiseEvent BakPensioneIndapRowChanged(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.BakPensioneIndapRowChangingEvent) Is Nothing) Then
                RaiseEvent BakPensioneIndapRowChanging(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.BakPensioneIndapRowDeletedEvent) Is Nothing) Then
                RaiseEvent BakPensioneIndapRowDeleted(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.BakPensioneIndapRowDeletingEvent) Is Nothing) Then
                RaiseEvent BakPensioneIndapRowDeleting(Me, New BakPensioneIndapRowChangeEvent(CType(e.Row,BakPensioneIndapRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub RemoveBakPensioneIndapRow(ByVal row As BakPensioneIndapRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
