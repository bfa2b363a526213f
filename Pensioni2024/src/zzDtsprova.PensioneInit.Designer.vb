Partial Public Class zzDtsprova
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of PensioneRow)
        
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
            Me.columnDataFineRetributivo = New Global.System.Data.DataColumn("DataFineRetributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineRetributivo)
            Me.columnDataInizioContributivo = New Global.System.Data.DataColumn("DataInizioContributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioContributivo)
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
            Me.columnStipendioRiferimentoQuotaAMensile = New Global.System.Data.DataColumn("StipendioRiferimentoQuotaAMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioRiferimentoQuotaAMensile)
            Me.columnStipendioFinaleQuotaA = New Global.System.Data.DataColumn("StipendioFinaleQuotaA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioFinaleQuotaA)
            Me.columnStipendioFinaleQuotaAMensile = New Global.System.Data.DataColumn("StipendioFinaleQuotaAMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioFinaleQuotaAMensile)
            Me.columnStipendioMedioQuotaB = New Global.System.Data.DataColumn("StipendioMedioQuotaB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioMedioQuotaB)
            Me.columnStipendioMedioQuotaBMensile = New Global.System.Data.DataColumn("StipendioMedioQuotaBMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioMedioQuotaBMensile)
            Me.columnStipendioFinaleQuotaB = New Global.System.Data.DataColumn("StipendioFinaleQuotaB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioFinaleQuotaB)
            Me.columnStipendioFinaleQuotaBMensile = New Global.System.Data.DataColumn("StipendioFinaleQuotaBMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipendioFinaleQuotaBMensile)
            Me.columnImpIIS = New Global.System.Data.DataColumn("ImpIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpIIS)
            Me.columnImpPensIIS = New Global.System.Data.DataColumn("ImpPensIIS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensIIS)
            Me.columnImpPensQuotaA = New Global.System.Data.DataColumn("ImpPensQuotaA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaA)
            Me.columnImpPensQuotaAMensile = New Global.System.Data.DataColumn("ImpPensQuotaAMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaAMensile)
            Me.columnImpPensQuotaB = New Global.System.Data.DataColumn("ImpPensQuotaB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaB)
            Me.columnImpPensQuotaBMensile = New Global.System.Data.DataColumn("ImpPensQuotaBMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaBMensile)
            Me.columnImpPensQuotaB1 = New Global.System.Data.DataColumn("ImpPensQuotaB1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensQuotaB1)
            Me.columnImpTotRetributivo = New Global.System.Data.DataColumn("ImpTotRetributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpTotRetributivo)
            Me.columnImpMontanteContributivo = New Global.System.Data.DataColumn("ImpMontanteContributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMontanteContributivo)
            Me.columnImpMontanteContributivoMensile = New Global.System.Data.DataColumn("ImpMontanteContributivoMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMontanteContributivoMensile)
            Me.columnImpPensContributivo = New Global.System.Data.DataColumn("ImpPensContributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensContributivo)
            Me.columnImpPensContributivoMensile = New Global.System.Data.DataColumn("ImpPensContributivoMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensContributivoMensile)
            Me.columnImpMedInabContributivo = New Global.System.Data.DataColumn("ImpMedInabContributivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMedInabContributivo)
            Me.columnImpPensioneTotaleLorda = New Global.System.Data.DataColumn("ImpPensioneTotaleLorda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensioneTotaleLorda)
            Me.columnImpMontanteContributivoInabilita = New Global.System.Data.DataColumn("ImpMontanteContributivoInabilita", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpMontanteContributivoInabilita)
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
            Me.columnImponibileIrpef = New Global.System.Data.DataColumn("ImponibileIrpef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibileIrpef)
            Me.columnDetLavDip = New Global.System.Data.DataColumn("DetLavDip", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetLavDip)
            Me.columnDetConiuge = New Global.System.Data.DataColumn("DetConiuge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetConiuge)
            Me.columnDetFigli = New Global.System.Data.DataColumn("DetFigli", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetFigli)
            Me.columnDetAltriFam = New Global.System.Data.DataColumn("DetAltriFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetAltriFam)
            Me.columnDeduzBase = New Global.System.Data.DataColumn("DeduzBase", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeduzBase)
            Me.columnDedFam = New Global.System.Data.DataColumn("DedFam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDedFam)
            Me.columnIrpefSuPens = New Global.System.Data.DataColumn("IrpefSuPens", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefSuPens)
            Me.columnIrpefRegionale = New Global.System.Data.DataColumn("IrpefRegionale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefRegionale)
            Me.columnIrpefLordo = New Global.System.Data.DataColumn("IrpefLordo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIrpefLordo)
            Me.columnImpPensioneNetta = New Global.System.Data.DataColumn("ImpPensioneNetta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpPensioneNetta)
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
            Me.columnStipendioRiferimentoQuotaA.DefaultValue = CType(0,Decimal)
            Me.columnStipendioRiferimentoQuotaAMensile.ReadOnly = true
            Me.columnStipendioRiferimentoQuotaAMensile.DefaultValue = CType(0,Decimal)
            Me.columnStipendioFinaleQuotaA.DefaultValue = CType(0,Decimal)
            Me.columnStipendioFinaleQuotaAMensile.ReadOnly = true
            Me.columnStipendioFinaleQuotaAMensile.DefaultValue = CType(0,Decimal)
            Me.columnStipendioMedioQuotaB.DefaultValue = CType(0,Decimal)
            Me.columnStipendioMedioQuotaBMensile.ReadOnly = true
            Me.columnStipendioMedioQuotaBMensile.DefaultValue = CType(0,Decimal)
            Me.columnStipendioFinaleQuotaB.DefaultValue = CType(0,Decimal)
            Me.columnStipendioFinaleQuotaBMensile.ReadOnly = true
            Me.columnStipendioFinaleQuotaBMensile.DefaultValue = CType(0,Decimal)
            Me.columnImpPensQuotaA.DefaultValue = CType(0,Decimal)
            Me.columnImpPensQuotaAMensile.ReadOnly = true
            Me.columnImpPensQuotaAMensile.DefaultValue = CType(0,Decimal)
            Me.columnImpPensQuotaB.DefaultValue = CType(0,Decimal)
            Me.columnImpPensQuotaBMensile.ReadOnly = true
            Me.columnImpPensQuotaB1.Caption = "ImpPensQuotaB"
            Me.columnImpPensQuotaB1.DefaultValue = CType(0,Decimal)
            Me.columnImpMontanteContributivo.DefaultValue = CType(0,Decimal)
            Me.columnImpMontanteContributivoMensile.ReadOnly = true
            Me.columnImpMontanteContributivoMensile.DefaultValue = CType(0,Decimal)
            Me.columnImpPensContributivo.DefaultValue = CType(0,Decimal)
            Me.columnImpPensContributivoMensile.ReadOnly = true
            Me.columnImpPensContributivoMensile.DefaultValue = CType(0,Decimal)
            Me.columnImpBaseOrfani.DefaultValue = CType(0,Decimal)
            Me.columnImpAggiuntaOrfani.DefaultValue = CType(0,Decimal)
            Me.columnImpBaseDetrazioni.DefaultValue = CType(0,Decimal)
            Me.columnImpDetrazioni.DefaultValue = CType(0,Decimal)
            Me.columnDetLavDip.DefaultValue = CType(0,Decimal)
            Me.columnDetConiuge.DefaultValue = CType(0,Decimal)
            Me.columnDetFigli.DefaultValue = CType(0,Decimal)
            Me.columnDetAltriFam.DefaultValue = CType(0,Decimal)
            Me.columnDeduzBase.DefaultValue = CType(0,Decimal)
            Me.columnDedFam.DefaultValue = CType(0,Decimal)
            Me.columnIrpefSuPens.DefaultValue = CType(0,Decimal)
            Me.columnIrpefRegionale.DefaultValue = CType(0,Decimal)
            Me.columnIrpefLordo.DefaultValue = CType(0,Decimal)
            Me.columnImpPensioneNetta.DefaultValue = CType(0,Decimal)
            Me.columnStipRif92.DefaultValue = CType(0,Decimal)
            Me.columnPercStip92.DefaultValue = CType(0,Single)
            Me.columnStipFinale92.DefaultValue = CType(0,Decimal)
            Me.columnStipMedio.DefaultValue = CType(0,Decimal)
            Me.columnPercMedio.DefaultValue = CType(0,Decimal)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewPensioneRow() As PensioneRow
            Return CType(Me.NewRow,PensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PensioneRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PensioneRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.StipendioRiferimentoQuotaAMensileColumn.Expression = "StipendioRiferimentoQuotaA/12"
            Me.StipendioFinaleQuotaAMensileColumn.Expression = "StipendioFinaleQuotaA/12"
            Me.StipendioMedioQuotaBMensileColumn.Expression = "StipendioMedioQuotaB/12"
            Me.StipendioFinaleQuotaBMensileColumn.Expression = "StipendioFinaleQuotaB/12"
            Me.ImpPensQuotaAMensileColumn.Expression = "ImpPensQuotaA/12"
            Me.ImpPensQuotaBMensileColumn.Expression = "ImpPensQuotaB/12"
            Me.ImpMontanteContributivoMensileColumn.Expression = "ImpMontanteContributivo/12"
            Me.ImpPensContributivoMensileColumn.Expression = "ImpPensContributivo/12"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PensioneRowChanged(Me, New PensioneRowChangeEvent(CType(e.Row,PensioneRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PensioneRowChanging(Me, New PensioneRowChangeEvent(CType(e.Row,PensioneRow), e.Action))
        End Sub
        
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
    
End Class
