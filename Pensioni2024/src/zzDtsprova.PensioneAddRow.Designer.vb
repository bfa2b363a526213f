Partial Public Class zzDtsprova
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of PensioneRow)
        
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
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataCalcolo = MyBase.Columns("DataCalcolo")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
            Me.columnDataFineRetributivo = MyBase.Columns("DataFineRetributivo")
            Me.columnDataInizioContributivo = MyBase.Columns("DataInizioContributivo")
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
            Me.columnStipendioRiferimentoQuotaAMensile = MyBase.Columns("StipendioRiferimentoQuotaAMensile")
            Me.columnStipendioFinaleQuotaA = MyBase.Columns("StipendioFinaleQuotaA")
            Me.columnStipendioFinaleQuotaAMensile = MyBase.Columns("StipendioFinaleQuotaAMensile")
            Me.columnStipendioMedioQuotaB = MyBase.Columns("StipendioMedioQuotaB")
            Me.columnStipendioMedioQuotaBMensile = MyBase.Columns("StipendioMedioQuotaBMensile")
            Me.columnStipendioFinaleQuotaB = MyBase.Columns("StipendioFinaleQuotaB")
            Me.columnStipendioFinaleQuotaBMensile = MyBase.Columns("StipendioFinaleQuotaBMensile")
            Me.columnImpIIS = MyBase.Columns("ImpIIS")
            Me.columnImpPensIIS = MyBase.Columns("ImpPensIIS")
            Me.columnImpPensQuotaA = MyBase.Columns("ImpPensQuotaA")
            Me.columnImpPensQuotaAMensile = MyBase.Columns("ImpPensQuotaAMensile")
            Me.columnImpPensQuotaB = MyBase.Columns("ImpPensQuotaB")
            Me.columnImpPensQuotaBMensile = MyBase.Columns("ImpPensQuotaBMensile")
            Me.columnImpPensQuotaB1 = MyBase.Columns("ImpPensQuotaB1")
            Me.columnImpTotRetributivo = MyBase.Columns("ImpTotRetributivo")
            Me.columnImpMontanteContributivo = MyBase.Columns("ImpMontanteContributivo")
            Me.columnImpMontanteContributivoMensile = MyBase.Columns("ImpMontanteContributivoMensile")
            Me.columnImpPensContributivo = MyBase.Columns("ImpPensContributivo")
            Me.columnImpPensContributivoMensile = MyBase.Columns("ImpPensContributivoMensile")
            Me.columnImpMedInabContributivo = MyBase.Columns("ImpMedInabContributivo")
            Me.columnImpPensioneTotaleLorda = MyBase.Columns("ImpPensioneTotaleLorda")
            Me.columnImpMontanteContributivoInabilita = MyBase.Columns("ImpMontanteContributivoInabilita")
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
            Me.columnImponibileIrpef = MyBase.Columns("ImponibileIrpef")
            Me.columnDetLavDip = MyBase.Columns("DetLavDip")
            Me.columnDetConiuge = MyBase.Columns("DetConiuge")
            Me.columnDetFigli = MyBase.Columns("DetFigli")
            Me.columnDetAltriFam = MyBase.Columns("DetAltriFam")
            Me.columnDeduzBase = MyBase.Columns("DeduzBase")
            Me.columnDedFam = MyBase.Columns("DedFam")
            Me.columnIrpefSuPens = MyBase.Columns("IrpefSuPens")
            Me.columnIrpefRegionale = MyBase.Columns("IrpefRegionale")
            Me.columnIrpefLordo = MyBase.Columns("IrpefLordo")
            Me.columnImpPensioneNetta = MyBase.Columns("ImpPensioneNetta")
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
    
End Class
