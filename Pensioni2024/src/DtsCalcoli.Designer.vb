Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiUtiliPensioneDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiUtiliPensioneRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnCodiceTipoDato As Global.System.Data.DataColumn
        
        Private columnAnniRuoloPensione As Global.System.Data.DataColumn
        
        Private columnMesiRuoloPensione As Global.System.Data.DataColumn
        
        Private columnGiorniRuoloPensione As Global.System.Data.DataColumn
        
        Private columnAnniTotaliPensione As Global.System.Data.DataColumn
        
        Private columnMesiTotaliPensione As Global.System.Data.DataColumn
        
        Private columnGiorniTotaliPensione As Global.System.Data.DataColumn
        
        Private columnAnniTotaliBuonuscita As Global.System.Data.DataColumn
        
        Private columnMesiTotaliBuonuscita As Global.System.Data.DataColumn
        
        Private columnGiorniTotaliBuonuscita As Global.System.Data.DataColumn
        
        Private columnAnniTotalizzazione As Global.System.Data.DataColumn
        
        Private columnMesiTotalizzazione As Global.System.Data.DataColumn
        
        Private columnGiorniTotalizzazione As Global.System.Data.DataColumn
        
        Private columnAnniTotaliPensioneConCumulo As Global.System.Data.DataColumn
        
        Private columnMesiTotaliPensioneConCumulo As Global.System.Data.DataColumn
        
        Private columnGiorniTotaliPensioneConCumulo As Global.System.Data.DataColumn
        
        Private columnCKOrfanodiGuerra As Global.System.Data.DataColumn
        
        Private columnMesiConvenzionaliBuon As Global.System.Data.DataColumn
        
        Private columnDataPensione As Global.System.Data.DataColumn
        
        Private columnTipoPensione As Global.System.Data.DataColumn
        
        Private columnTipoCalcoloPensione As Global.System.Data.DataColumn
        
        Private columnEtaAnniFineAnnoPensione As Global.System.Data.DataColumn
        
        Private columnEtaMesiFineAnnoPensione As Global.System.Data.DataColumn
        
        Private columnEtaAnniDataPensione As Global.System.Data.DataColumn
        
        Private columnEtaMesiDataPensione As Global.System.Data.DataColumn
        
        Private columnPensioneAnniFineAnno As Global.System.Data.DataColumn
        
        Private columnPensioneMesiFineAnno As Global.System.Data.DataColumn
        
        Private columnTotaleUtileAnni As Global.System.Data.DataColumn
        
        Private columnTotaleUtileMesi As Global.System.Data.DataColumn
        
        Private columnPartTimeCK As Global.System.Data.DataColumn
        
        Private columnPartTimeAnni As Global.System.Data.DataColumn
        
        Private columnPartTimeMesi As Global.System.Data.DataColumn
        
        Private columnFinaleAnni As Global.System.Data.DataColumn
        
        Private columnFinaleMesi As Global.System.Data.DataColumn
        
        Private columnFine92Anni As Global.System.Data.DataColumn
        
        Private columnFine92Mesi As Global.System.Data.DataColumn
        
        Private columnFine92Perc As Global.System.Data.DataColumn
        
        Private columnFine95Anni As Global.System.Data.DataColumn
        
        Private columnFine95Mesi As Global.System.Data.DataColumn
        
        Private columnFine95Perc As Global.System.Data.DataColumn
        
        Private columnFine97Anni As Global.System.Data.DataColumn
        
        Private columnFine97Mesi As Global.System.Data.DataColumn
        
        Private columnFine97Perc As Global.System.Data.DataColumn
        
        Private columnFine2011Anni As Global.System.Data.DataColumn
        
        Private columnFine2011Mesi As Global.System.Data.DataColumn
        
        Private columnFine2011Perc As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnni As Global.System.Data.DataColumn
        
        Private columnDataPensioneMesi As Global.System.Data.DataColumn
        
        Private columnDataPensionePerc As Global.System.Data.DataColumn
        
        Private columnPercentualeContributivo As Global.System.Data.DataColumn
        
        Private columnAnniUtiliBuonuscita As Global.System.Data.DataColumn
        
        Private columnDataPensioneVecchiaia As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnzianita As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota100 As Global.System.Data.DataColumn
        
        Private columnDataPensioneQuota102 As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Fornero As Global.System.Data.DataColumn
        
        Private columnDataPensioneAnticipata_Quota100 As Global.System.Data.DataColumn
        
        Private columnSpiega As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiUtiliPensioneRowChanging As DatiUtiliPensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiUtiliPensioneRowChanged As DatiUtiliPensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiUtiliPensioneRowDeleting As DatiUtiliPensioneRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiUtiliPensioneRowDeleted As DatiUtiliPensioneRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDatiUtiliPensioneRow(ByVal row As DatiUtiliPensioneRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDatiUtiliPensioneRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal CodiceTipoDato As String,  _
                    ByVal AnniRuoloPensione As Short,  _
                    ByVal MesiRuoloPensione As Short,  _
                    ByVal GiorniRuoloPensione As UShort,  _
                    ByVal AnniTotaliPensione As Short,  _
                    ByVal MesiTotaliPensione As Short,  _
                    ByVal GiorniTotaliPensione As UShort,  _
                    ByVal AnniTotaliBuonuscita As Short,  _
                    ByVal MesiTotaliBuonuscita As Short,  _
                    ByVal GiorniTotaliBuonuscita As Short,  _
                    ByVal AnniTotalizzazione As Short,  _
                    ByVal MesiTotalizzazione As Short,  _
                    ByVal GiorniTotalizzazione As Short,  _
                    ByVal AnniTotaliPensioneConCumulo As Short,  _
                    ByVal MesiTotaliPensioneConCumulo As Short,  _
                    ByVal GiorniTotaliPensioneConCumulo As Short,  _
                    ByVal CKOrfanodiGuerra As Boolean,  _
                    ByVal MesiConvenzionaliBuon As Short,  _
                    ByVal DataPensione As Date,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal EtaAnniFineAnnoPensione As Short,  _
                    ByVal EtaMesiFineAnnoPensione As Short,  _
                    ByVal EtaAnniDataPensione As Short,  _
                    ByVal EtaMesiDataPensione As Short,  _
                    ByVal PensioneAnniFineAnno As Short,  _
                    ByVal PensioneMesiFineAnno As String,  _
                    ByVal TotaleUtileAnni As Short,  _
                    ByVal TotaleUtileMesi As Short,  _
                    ByVal PartTimeCK As Boolean,  _
                    ByVal PartTimeAnni As Short,  _
                    ByVal PartTimeMesi As Short,  _
                    ByVal FinaleAnni As Short,  _
                    ByVal FinaleMesi As Short,  _
                    ByVal Fine92Anni As Short,  _
                    ByVal Fine92Mesi As Short,  _
                    ByVal Fine92Perc As Single,  _
                    ByVal Fine95Anni As Short,  _
                    ByVal Fine95Mesi As Short,  _
                    ByVal Fine95Perc As Single,  _
                    ByVal Fine97Anni As Short,  _
                    ByVal Fine97Mesi As Short,  _
                    ByVal Fine97Perc As Single,  _
                    ByVal Fine2011Anni As Short,  _
                    ByVal Fine2011Mesi As Short,  _
                    ByVal Fine2011Perc As Single,  _
                    ByVal DataPensioneAnni As Short,  _
                    ByVal DataPensioneMesi As Short,  _
                    ByVal DataPensionePerc As Single,  _
                    ByVal PercentualeContributivo As Single,  _
                    ByVal AnniUtiliBuonuscita As Single,  _
                    ByVal DataPensioneVecchiaia As Date,  _
                    ByVal DataPensioneAnzianita As String,  _
                    ByVal DataPensioneAnticipata As Date,  _
                    ByVal DataPensioneQuota100 As Date,  _
                    ByVal DataPensioneQuota102 As Date,  _
                    ByVal DataPensioneAnticipata_Fornero As Date,  _
                    ByVal DataPensioneAnticipata_Quota100 As Decimal,  _
                    ByVal Spiega As String) As DatiUtiliPensioneRow
            Dim rowDatiUtiliPensioneRow As DatiUtiliPensioneRow = CType(Me.NewRow,DatiUtiliPensioneRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, CodiceTipoDato, AnniRuoloPensione, MesiRuoloPensione, GiorniRuoloPensione, AnniTotaliPensione, MesiTotaliPensione, GiorniTotaliPensione, AnniTotaliBuonuscita, MesiTotaliBuonuscita, GiorniTotaliBuonuscita, AnniTotalizzazione, MesiTotalizzazione, GiorniTotalizzazione, AnniTotaliPensioneConCumulo, MesiTotaliPensioneConCumulo, GiorniTotaliPensioneConCumulo, CKOrfanodiGuerra, MesiConvenzionaliBuon, DataPensione, TipoPensione, TipoCalcoloPensione, EtaAnniFineAnnoPensione, EtaMesiFineAnnoPensione, EtaAnniDataPensione, EtaMesiDataPensione, PensioneAnniFineAnno, PensioneMesiFineAnno, TotaleUtileAnni, TotaleUtileMesi, PartTimeCK, PartTimeAnni, PartTimeMesi, FinaleAnni, FinaleMesi, Fine92Anni, Fine92Mesi, Fine92Perc, Fine95Anni, Fine95Mesi, Fine95Perc, Fine97Anni, Fine97Mesi, Fine97Perc, Fine2011Anni, Fine2011Mesi, Fine2011Perc, DataPensioneAnni, DataPensioneMesi, DataPensionePerc, PercentualeContributivo, AnniUtiliBuonuscita, DataPensioneVecchiaia, DataPensioneAnzianita, DataPensioneAnticipata, DataPensioneQuota100, DataPensioneQuota102, DataPensioneAnticipata_Fornero, DataPensioneAnticipata_Quota100, Spiega}
            rowDatiUtiliPensioneRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiUtiliPensioneRow)
            Return rowDatiUtiliPensioneRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiUtiliPensioneDataTable = CType(MyBase.Clone,DatiUtiliPensioneDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiUtiliPensioneDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnCodiceTipoDato = MyBase.Columns("CodiceTipoDato")
            Me.columnAnniRuoloPensione = MyBase.Columns("AnniRuoloPensione")
            Me.columnMesiRuoloPensione = MyBase.Columns("MesiRuoloPensione")
            Me.columnGiorniRuoloPensione = MyBase.Columns("GiorniRuoloPensione")
            Me.columnAnniTotaliPensione = MyBase.Columns("AnniTotaliPensione")
            Me.columnMesiTotaliPensione = MyBase.Columns("MesiTotaliPensione")
            Me.columnGiorniTotaliPensione = MyBase.Columns("GiorniTotaliPensione")
            Me.columnAnniTotaliBuonuscita = MyBase.Columns("AnniTotaliBuonuscita")
            Me.columnMesiTotaliBuonuscita = MyBase.Columns("MesiTotaliBuonuscita")
            Me.columnGiorniTotaliBuonuscita = MyBase.Columns("GiorniTotaliBuonuscita")
            Me.columnAnniTotalizzazione = MyBase.Columns("AnniTotalizzazione")
            Me.columnMesiTotalizzazione = MyBase.Columns("MesiTotalizzazione")
            Me.columnGiorniTotalizzazione = MyBase.Columns("GiorniTotalizzazione")
            Me.columnAnniTotaliPensioneConCumulo = MyBase.Columns("AnniTotaliPensioneConCumulo")
            Me.columnMesiTotaliPensioneConCumulo = MyBase.Columns("MesiTotaliPensioneConCumulo")
            Me.columnGiorniTotaliPensioneConCumulo = MyBase.Columns("GiorniTotaliPensioneConCumulo")
            Me.columnCKOrfanodiGuerra = MyBase.Columns("CKOrfanodiGuerra")
            Me.columnMesiConvenzionaliBuon = MyBase.Columns("MesiConvenzionaliBuon")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnTipoPensione = MyBase.Columns("TipoPensione")
            Me.columnTipoCalcoloPensione = MyBase.Columns("TipoCalcoloPensione")
            Me.columnEtaAnniFineAnnoPensione = MyBase.Columns("EtaAnniFineAnnoPensione")
            Me.columnEtaMesiFineAnnoPensione = MyBase.Columns("EtaMesiFineAnnoPensione")
            Me.columnEtaAnniDataPensione = MyBase.Columns("EtaAnniDataPensione")
            Me.columnEtaMesiDataPensione = MyBase.Columns("EtaMesiDataPensione")
            Me.columnPensioneAnniFineAnno = MyBase.Columns("PensioneAnniFineAnno")
            Me.columnPensioneMesiFineAnno = MyBase.Columns("PensioneMesiFineAnno")
            Me.columnTotaleUtileAnni = MyBase.Columns("TotaleUtileAnni")
            Me.columnTotaleUtileMesi = MyBase.Columns("TotaleUtileMesi")
            Me.columnPartTimeCK = MyBase.Columns("PartTimeCK")
            Me.columnPartTimeAnni = MyBase.Columns("PartTimeAnni")
            Me.columnPartTimeMesi = MyBase.Columns("PartTimeMesi")
            Me.columnFinaleAnni = MyBase.Columns("FinaleAnni")
            Me.columnFinaleMesi = MyBase.Columns("FinaleMesi")
            Me.columnFine92Anni = MyBase.Columns("Fine92Anni")
            Me.columnFine92Mesi = MyBase.Columns("Fine92Mesi")
            Me.columnFine92Perc = MyBase.Columns("Fine92Perc")
            Me.columnFine95Anni = MyBase.Columns("Fine95Anni")
            Me.columnFine95Mesi = MyBase.Columns("Fine95Mesi")
            Me.columnFine95Perc = MyBase.Columns("Fine95Perc")
            Me.columnFine97Anni = MyBase.Columns("Fine97Anni")
            Me.columnFine97Mesi = MyBase.Columns("Fine97Mesi")
            Me.columnFine97Perc = MyBase.Columns("Fine97Perc")
            Me.columnFine2011Anni = MyBase.Columns("Fine2011Anni")
            Me.columnFine2011Mesi = MyBase.Columns("Fine2011Mesi")
            Me.columnFine2011Perc = MyBase.Columns("Fine2011Perc")
            Me.columnDataPensioneAnni = MyBase.Columns("DataPensioneAnni")
            Me.columnDataPensioneMesi = MyBase.Columns("DataPensioneMesi")
            Me.columnDataPensionePerc = MyBase.Columns("DataPensionePerc")
            Me.columnPercentualeContributivo = MyBase.Columns("PercentualeContributivo")
            Me.columnAnniUtiliBuonuscita = MyBase.Columns("AnniUtiliBuonuscita")
            Me.columnDataPensioneVecchiaia = MyBase.Columns("DataPensioneVecchiaia")
            Me.columnDataPensioneAnzianita = MyBase.Columns("DataPensioneAnzianita")
            Me.columnDataPensioneAnticipata = MyBase.Columns("DataPensioneAnticipata")
            Me.columnDataPensioneQuota100 = MyBase.Columns("DataPensioneQuota100")
            Me.columnDataPensioneQuota102 = MyBase.Columns("DataPensioneQuota102")
            Me.columnDataPensioneAnticipata_Fornero = MyBase.Columns("DataPensioneAnticipata_Fornero")
            Me.columnDataPensioneAnticipata_Quota100 = MyBase.Columns("DataPensioneAnticipata_Quota100")
            Me.columnSpiega = MyBase.Columns("Spiega")
        End Sub
        
    End Class
    
End Class
