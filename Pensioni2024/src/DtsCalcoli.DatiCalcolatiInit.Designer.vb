Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCalcolatiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCalcolatiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDatiCalcolatiRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataFineRetributivo As Date,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal BakDataContributivo As Date,  _
                    ByVal ClasseOggi As Short,  _
                    ByVal AnniDiRuolo As Short,  _
                    ByVal MesidiRuolo As Short,  _
                    ByVal AnniDiBuonuscita As Short,  _
                    ByVal AnniPensioneFineAnno As Short,  _
                    ByVal MesiPensioneFineAnno As Short,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal AnniPensione92 As Short,  _
                    ByVal MesiPensione92 As Short,  _
                    ByVal Annida92 As Short,  _
                    ByVal MesiDa92 As Short,  _
                    ByVal MesiUtiliRateo96 As Short,  _
                    ByVal AnniPensione95 As Short,  _
                    ByVal MesiPensione95 As Short,  _
                    ByVal AnniPensione94 As Short,  _
                    ByVal MesiPensione94 As Short,  _
                    ByVal AnniPensione2011 As Short,  _
                    ByVal MesiPensione2011 As Short,  _
                    ByVal AnniPensioneFineRetributivo As Short,  _
                    ByVal MesiPensioneFineRetributivo As Short,  _
                    ByVal AnniPensioneCessazione As Short,  _
                    ByVal MesiPensioneCessazione As Short,  _
                    ByVal AnniPensioneInizioRuolo As Decimal,  _
                    ByVal MesiPensioneInizioRuolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal DataCalcoloTFS As Date,  _
                    ByVal EtaAnniFineAnno As Short,  _
                    ByVal EtaMesiFineAnno As Short,  _
                    ByVal EtaAnniPensione As Short,  _
                    ByVal EtaMesiPensione As Short,  _
                    ByVal AnniPartTime As Short,  _
                    ByVal MesiPartTime As Short,  _
                    ByVal DataFigurativaInizioPreruolo As Date,  _
                    ByVal DataPensioneVecchiaia As Date,  _
                    ByVal DataPensioneAnticipata As Date,  _
                    ByVal DataPensioneDufficio As Date,  _
                    ByVal DataCompimento65Anni As Date,  _
                    ByVal DataPensioneQuota100 As Date,  _
                    ByVal DataPensioneQuota102 As Date,  _
                    ByVal DataPensioneAnticipata_Fornero As Date,  _
                    ByVal DataPensioneAnticipata_Quota100 As Date,  _
                    ByVal Data35AnniOpzioneDonna As Date,  _
                    ByVal DataEtaOpzioneDonna As Date,  _
                    ByVal DataOpzioneDonna As Date,  _
                    ByVal DataInizioUsoEmolumenti As Date,  _
                    ByVal PercPensRet92 As Single,  _
                    ByVal PercPensRet95 As Single,  _
                    ByVal PercPensRetFine2011 As Single,  _
                    ByVal PercPensFineRetributivo As Single,  _
                    ByVal PercPensTotRetFin As Single,  _
                    ByVal DiffPercPensFinRet_92 As Single,  _
                    ByVal DiffPercPensTotRetFin_2011 As Single,  _
                    ByVal PercContrib As Single,  _
                    ByVal Spiega As String) As DatiCalcolatiRow
            Dim rowDatiCalcolatiRow As DatiCalcolatiRow = CType(Me.NewRow,DatiCalcolatiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataPensione, DataCessazione, DataFineRetributivo, DataInizioContributivo, BakDataContributivo, ClasseOggi, AnniDiRuolo, MesidiRuolo, AnniDiBuonuscita, AnniPensioneFineAnno, MesiPensioneFineAnno, AnniPensione, MesiPensione, AnniPensione92, MesiPensione92, Annida92, MesiDa92, MesiUtiliRateo96, AnniPensione95, MesiPensione95, AnniPensione94, MesiPensione94, AnniPensione2011, MesiPensione2011, AnniPensioneFineRetributivo, MesiPensioneFineRetributivo, AnniPensioneCessazione, MesiPensioneCessazione, AnniPensioneInizioRuolo, MesiPensioneInizioRuolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, DataInizioTFR, DataCalcoloTFS, EtaAnniFineAnno, EtaMesiFineAnno, EtaAnniPensione, EtaMesiPensione, AnniPartTime, MesiPartTime, DataFigurativaInizioPreruolo, DataPensioneVecchiaia, DataPensioneAnticipata, DataPensioneDufficio, DataCompimento65Anni, DataPensioneQuota100, DataPensioneQuota102, DataPensioneAnticipata_Fornero, DataPensioneAnticipata_Quota100, Data35AnniOpzioneDonna, DataEtaOpzioneDonna, DataOpzioneDonna, DataInizioUsoEmolumenti, PercPensRet92, PercPensRet95, PercPensRetFine2011, PercPensFineRetributivo, PercPensTotRetFin, DiffPercPensFinRet_92, DiffPercPensTotRetFin_2011, PercContrib, Spiega}
            rowDatiCalcolatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCalcolatiRow)
            Return rowDatiCalcolatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDatiCalcolatiRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataPensione As Date,  _
                    ByVal DataCessazione As Date,  _
                    ByVal DataFineRetributivo As Date,  _
                    ByVal DataInizioContributivo As Date,  _
                    ByVal BakDataContributivo As Date,  _
                    ByVal ClasseOggi As Short,  _
                    ByVal AnniDiRuolo As Short,  _
                    ByVal MesidiRuolo As Short,  _
                    ByVal AnniDiBuonuscita As Short,  _
                    ByVal AnniPensioneFineAnno As Short,  _
                    ByVal MesiPensioneFineAnno As Short,  _
                    ByVal AnniPensione As Short,  _
                    ByVal MesiPensione As Short,  _
                    ByVal AnniPensione92 As Short,  _
                    ByVal MesiPensione92 As Short,  _
                    ByVal Annida92 As Short,  _
                    ByVal MesiDa92 As Short,  _
                    ByVal MesiUtiliRateo96 As Short,  _
                    ByVal AnniPensione95 As Short,  _
                    ByVal MesiPensione95 As Short,  _
                    ByVal AnniPensione94 As Short,  _
                    ByVal MesiPensione94 As Short,  _
                    ByVal AnniPensione2011 As Short,  _
                    ByVal MesiPensione2011 As Short,  _
                    ByVal AnniPensioneFineRetributivo As Short,  _
                    ByVal MesiPensioneFineRetributivo As Short,  _
                    ByVal AnniPensioneCessazione As Short,  _
                    ByVal MesiPensioneCessazione As Short,  _
                    ByVal AnniPensioneInizioRuolo As Decimal,  _
                    ByVal MesiPensioneInizioRuolo As String,  _
                    ByVal TipoPensione As String,  _
                    ByVal TipoCalcoloPensione As String,  _
                    ByVal OpzioneTuttoContributivo As Boolean,  _
                    ByVal DataInizioTFR As Date,  _
                    ByVal DataCalcoloTFS As Date,  _
                    ByVal EtaAnniFineAnno As Short,  _
                    ByVal EtaMesiFineAnno As Short,  _
                    ByVal EtaAnniPensione As Short,  _
                    ByVal EtaMesiPensione As Short,  _
                    ByVal AnniPartTime As Short,  _
                    ByVal MesiPartTime As Short,  _
                    ByVal DataFigurativaInizioPreruolo As Date,  _
                    ByVal DataPensioneVecchiaia As Date,  _
                    ByVal DataPensioneAnticipata As Date,  _
                    ByVal DataPensioneDufficio As Date,  _
                    ByVal DataCompimento65Anni As Date,  _
                    ByVal DataPensioneQuota100 As Date,  _
                    ByVal DataPensioneQuota102 As Date,  _
                    ByVal DataPensioneAnticipata_Fornero As Date,  _
                    ByVal DataPensioneAnticipata_Quota100 As Date,  _
                    ByVal Data35AnniOpzioneDonna As Date,  _
                    ByVal DataEtaOpzioneDonna As Date,  _
                    ByVal DataOpzioneDonna As Date,  _
                    ByVal DataInizioUsoEmolumenti As Date,  _
                    ByVal PercPensRet92 As Single,  _
                    ByVal PercPensRet95 As Single,  _
                    ByVal PercPensRetFine2011 As Single,  _
                    ByVal PercPensFineRetributivo As Single,  _
                    ByVal PercPensTotRetFin As Single,  _
                    ByVal PercContrib As Single,  _
                    ByVal Spiega As String) As DatiCalcolatiRow
            Dim rowDatiCalcolatiRow As DatiCalcolatiRow = CType(Me.NewRow,DatiCalcolatiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataPensione, DataCessazione, DataFineRetributivo, DataInizioContributivo, BakDataContributivo, ClasseOggi, AnniDiRuolo, MesidiRuolo, AnniDiBuonuscita, AnniPensioneFineAnno, MesiPensioneFineAnno, AnniPensione, MesiPensione, AnniPensione92, MesiPensione92, Annida92, MesiDa92, MesiUtiliRateo96, AnniPensione95, MesiPensione95, AnniPensione94, MesiPensione94, AnniPensione2011, MesiPensione2011, AnniPensioneFineRetributivo, MesiPensioneFineRetributivo, AnniPensioneCessazione, MesiPensioneCessazione, AnniPensioneInizioRuolo, MesiPensioneInizioRuolo, TipoPensione, TipoCalcoloPensione, OpzioneTuttoContributivo, DataInizioTFR, DataCalcoloTFS, EtaAnniFineAnno, EtaMesiFineAnno, EtaAnniPensione, EtaMesiPensione, AnniPartTime, MesiPartTime, DataFigurativaInizioPreruolo, DataPensioneVecchiaia, DataPensioneAnticipata, DataPensioneDufficio, DataCompimento65Anni, DataPensioneQuota100, DataPensioneQuota102, DataPensioneAnticipata_Fornero, DataPensioneAnticipata_Quota100, Data35AnniOpzioneDonna, DataEtaOpzioneDonna, DataOpzioneDonna, DataInizioUsoEmolumenti, PercPensRet92, PercPensRet95, PercPensRetFine2011, PercPensFineRetributivo, PercPensTotRetFin, Nothing, Nothing, PercContrib, Spiega}
            rowDatiCalcolatiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCalcolatiRow)
            Return rowDatiCalcolatiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiCalcolatiDataTable = CType(MyBase.Clone,DatiCalcolatiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiCalcolatiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataPensione = MyBase.Columns("DataPensione")
            Me.columnDataCessazione = MyBase.Columns("DataCessazione")
            Me.columnDataFineRetributivo = MyBase.Columns("DataFineRetributivo")
            Me.columnDataInizioContributivo = MyBase.Columns("DataInizioContributivo")
            Me.columnBakDataContributivo = MyBase.Columns("BakDataContributivo")
            Me.columnClasseOggi = MyBase.Columns("ClasseOggi")
            Me.columnAnniDiRuolo = MyBase.Columns("AnniDiRuolo")
            Me.columnMesidiRuolo = MyBase.Columns("MesidiRuolo")
            Me.columnAnniDiBuonuscita = MyBase.Columns("AnniDiBuonuscita")
            Me.columnAnniPensioneFineAnno = MyBase.Columns("AnniPensioneFineAnno")
            Me.columnMesiPensioneFineAnno = MyBase.Columns("MesiPensioneFineAnno")
            Me.columnAnniPensione = MyBase.Columns("AnniPensione")
            Me.columnMesiPensione = MyBase.Columns("MesiPensione")
            Me.columnAnniPensione92 = MyBase.Columns("AnniPensione92")
            Me.columnMesiPensione92 = MyBase.Columns("MesiPensione92")
            Me.columnAnnida92 = MyBase.Columns("Annida92")
            Me.columnMesiDa92 = MyBase.Columns("MesiDa92")
            Me.columnMesiUtiliRateo96 = MyBase.Columns("MesiUtiliRateo96")
            Me.columnAnniPensione95 = MyBase.Columns("AnniPensione95")
            Me.columnMesiPensione95 = MyBase.Columns("MesiPensione95")
            Me.columnAnniPensione94 = MyBase.Columns("AnniPensione94")
            Me.columnMesiPensione94 = MyBase.Columns("MesiPensione94")
            Me.columnAnniPensione2011 = MyBase.Columns("AnniPensione2011")
            Me.columnMesiPensione2011 = MyBase.Columns("MesiPensione2011")
            Me.columnAnniPensioneFineRetributivo = MyBase.Columns("AnniPensioneFineRetributivo")
            Me.columnMesiPensioneFineRetributivo = MyBase.Columns("MesiPensioneFineRetributivo")
            Me.columnAnniPensioneCessazione = MyBase.Columns("AnniPensioneCessazione")
            Me.columnMesiPensioneCessazione = MyBase.Columns("MesiPensioneCessazione")
            Me.columnAnniPensioneInizioRuolo = MyBase.Columns("AnniPensioneInizioRuolo")
            Me.columnMesiPensioneInizioRuolo = MyBase.Columns("MesiPensioneInizioRuolo")
            Me.columnTipoPensione = MyBase.Columns("TipoPensione")
            Me.columnTipoCalcoloPensione = MyBase.Columns("TipoCalcoloPensione")
            Me.columnOpzioneTuttoContributivo = MyBase.Columns("OpzioneTuttoContributivo")
            Me.columnDataInizioTFR = MyBase.Columns("DataInizioTFR")
            Me.columnDataCalcoloTFS = MyBase.Columns("DataCalcoloTFS")
            Me.columnEtaAnniFineAnno = MyBase.Columns("EtaAnniFineAnno")
            Me.columnEtaMesiFineAnno = MyBase.Columns("EtaMesiFineAnno")
            Me.columnEtaAnniPensione = MyBase.Columns("EtaAnniPensione")
            Me.columnEtaMesiPensione = MyBase.Columns("EtaMesiPensione")
            Me.columnAnniPartTime = MyBase.Columns("AnniPartTime")
            Me.columnMesiPartTime = MyBase.Columns("MesiPartTime")
            Me.columnDataFigurativaInizioPreruolo = MyBase.Columns("DataFigurativaInizioPreruolo")
            Me.columnDataPensioneVecchiaia = MyBase.Columns("DataPensioneVecchiaia")
            Me.columnDataPensioneAnticipata = MyBase.Columns("DataPensioneAnticipata")
            Me.columnDataPensioneDufficio = MyBase.Columns("DataPensioneDufficio")
            Me.columnDataCompimento65Anni = MyBase.Columns("DataCompimento65Anni")
            Me.columnDataPensioneQuota100 = MyBase.Columns("DataPensioneQuota100")
            Me.columnDataPensioneQuota102 = MyBase.Columns("DataPensioneQuota102")
            Me.columnDataPensioneAnticipata_Fornero = MyBase.Columns("DataPensioneAnticipata_Fornero")
            Me.columnDataPensioneAnticipata_Quota100 = MyBase.Columns("DataPensioneAnticipata_Quota100")
            Me.columnData35AnniOpzioneDonna = MyBase.Columns("Data35AnniOpzioneDonna")
            Me.columnDataEtaOpzioneDonna = MyBase.Columns("DataEtaOpzioneDonna")
            Me.columnDataOpzioneDonna = MyBase.Columns("DataOpzioneDonna")
            Me.columnDataInizioUsoEmolumenti = MyBase.Columns("DataInizioUsoEmolumenti")
            Me.columnPercPensRet92 = MyBase.Columns("PercPensRet92")
            Me.columnPercPensRet95 = MyBase.Columns("PercPensRet95")
            Me.columnPercPensRetFine2011 = MyBase.Columns("PercPensRetFine2011")
            Me.columnPercPensFineRetributivo = MyBase.Columns("PercPensFineRetributivo")
            Me.columnPercPensTotRetFin = MyBase.Columns("PercPensTotRetFin")
            Me.columnDiffPercPensFinRet_92 = MyBase.Columns("DiffPercPensFinRet_92")
            Me.columnDiffPercPensTotRetFin_2011 = MyBase.Columns("DiffPercPensTotRetFin_2011")
            Me.columnPercContrib = MyBase.Columns("PercContrib")
            Me.columnSpiega = MyBase.Columns("Spiega")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataPensione = New Global.System.Data.DataColumn("DataPensione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensione)
            Me.columnDataCessazione = New Global.System.Data.DataColumn("DataCessazione", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCessazione)
            Me.columnDataFineRetributivo = New Global.System.Data.DataColumn("DataFineRetributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFineRetributivo)
            Me.columnDataInizioContributivo = New Global.System.Data.DataColumn("DataInizioContributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioContributivo)
            Me.columnBakDataContributivo = New Global.System.Data.DataColumn("BakDataContributivo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBakDataContributivo)
            Me.columnClasseOggi = New Global.System.Data.DataColumn("ClasseOggi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseOggi)
            Me.columnAnniDiRuolo = New Global.System.Data.DataColumn("AnniDiRuolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDiRuolo)
            Me.columnMesidiRuolo = New Global.System.Data.DataColumn("MesidiRuolo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesidiRuolo)
            Me.columnAnniDiBuonuscita = New Global.System.Data.DataColumn("AnniDiBuonuscita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniDiBuonuscita)
            Me.columnAnniPensioneFineAnno = New Global.System.Data.DataColumn("AnniPensioneFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneFineAnno)
            Me.columnMesiPensioneFineAnno = New Global.System.Data.DataColumn("MesiPensioneFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneFineAnno)
            Me.columnAnniPensione = New Global.System.Data.DataColumn("AnniPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione)
            Me.columnMesiPensione = New Global.System.Data.DataColumn("MesiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione)
            Me.columnAnniPensione92 = New Global.System.Data.DataColumn("AnniPensione92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione92)
            Me.columnMesiPensione92 = New Global.System.Data.DataColumn("MesiPensione92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione92)
            Me.columnAnnida92 = New Global.System.Data.DataColumn("Annida92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnida92)
            Me.columnMesiDa92 = New Global.System.Data.DataColumn("MesiDa92", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiDa92)
            Me.columnMesiUtiliRateo96 = New Global.System.Data.DataColumn("MesiUtiliRateo96", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiUtiliRateo96)
            Me.columnAnniPensione95 = New Global.System.Data.DataColumn("AnniPensione95", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione95)
            Me.columnMesiPensione95 = New Global.System.Data.DataColumn("MesiPensione95", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione95)
            Me.columnAnniPensione94 = New Global.System.Data.DataColumn("AnniPensione94", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione94)
            Me.columnMesiPensione94 = New Global.System.Data.DataColumn("MesiPensione94", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione94)
            Me.columnAnniPensione2011 = New Global.System.Data.DataColumn("AnniPensione2011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensione2011)
            Me.columnMesiPensione2011 = New Global.System.Data.DataColumn("MesiPensione2011", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensione2011)
            Me.columnAnniPensioneFineRetributivo = New Global.System.Data.DataColumn("AnniPensioneFineRetributivo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneFineRetributivo)
            Me.columnMesiPensioneFineRetributivo = New Global.System.Data.DataColumn("MesiPensioneFineRetributivo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneFineRetributivo)
            Me.columnAnniPensioneCessazione = New Global.System.Data.DataColumn("AnniPensioneCessazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneCessazione)
            Me.columnMesiPensioneCessazione = New Global.System.Data.DataColumn("MesiPensioneCessazione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneCessazione)
            Me.columnAnniPensioneInizioRuolo = New Global.System.Data.DataColumn("AnniPensioneInizioRuolo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPensioneInizioRuolo)
            Me.columnMesiPensioneInizioRuolo = New Global.System.Data.DataColumn("MesiPensioneInizioRuolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPensioneInizioRuolo)
            Me.columnTipoPensione = New Global.System.Data.DataColumn("TipoPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPensione)
            Me.columnTipoCalcoloPensione = New Global.System.Data.DataColumn("TipoCalcoloPensione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCalcoloPensione)
            Me.columnOpzioneTuttoContributivo = New Global.System.Data.DataColumn("OpzioneTuttoContributivo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneTuttoContributivo)
            Me.columnDataInizioTFR = New Global.System.Data.DataColumn("DataInizioTFR", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioTFR)
            Me.columnDataCalcoloTFS = New Global.System.Data.DataColumn("DataCalcoloTFS", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCalcoloTFS)
            Me.columnEtaAnniFineAnno = New Global.System.Data.DataColumn("EtaAnniFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaAnniFineAnno)
            Me.columnEtaMesiFineAnno = New Global.System.Data.DataColumn("EtaMesiFineAnno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaMesiFineAnno)
            Me.columnEtaAnniPensione = New Global.System.Data.DataColumn("EtaAnniPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaAnniPensione)
            Me.columnEtaMesiPensione = New Global.System.Data.DataColumn("EtaMesiPensione", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtaMesiPensione)
            Me.columnAnniPartTime = New Global.System.Data.DataColumn("AnniPartTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniPartTime)
            Me.columnMesiPartTime = New Global.System.Data.DataColumn("MesiPartTime", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiPartTime)
            Me.columnDataFigurativaInizioPreruolo = New Global.System.Data.DataColumn("DataFigurativaInizioPreruolo", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataFigurativaInizioPreruolo)
            Me.columnDataPensioneVecchiaia = New Global.System.Data.DataColumn("DataPensioneVecchiaia", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneVecchiaia)
            Me.columnDataPensioneAnticipata = New Global.System.Data.DataColumn("DataPensioneAnticipata", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata)
            Me.columnDataPensioneDufficio = New Global.System.Data.DataColumn("DataPensioneDufficio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneDufficio)
            Me.columnDataCompimento65Anni = New Global.System.Data.DataColumn("DataCompimento65Anni", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCompimento65Anni)
            Me.columnDataPensioneQuota100 = New Global.System.Data.DataColumn("DataPensioneQuota100", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota100)
            Me.columnDataPensioneQuota102 = New Global.System.Data.DataColumn("DataPensioneQuota102", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneQuota102)
            Me.columnDataPensioneAnticipata_Fornero = New Global.System.Data.DataColumn("DataPensioneAnticipata_Fornero", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Fornero)
            Me.columnDataPensioneAnticipata_Quota100 = New Global.System.Data.DataColumn("DataPensioneAnticipata_Quota100", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataPensioneAnticipata_Quota100)
            Me.columnData35AnniOpzioneDonna = New Global.System.Data.DataColumn("Data35AnniOpzioneDonna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData35AnniOpzioneDonna)
            Me.columnDataEtaOpzioneDonna = New Global.System.Data.DataColumn("DataEtaOpzioneDonna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataEtaOpzioneDonna)
            Me.columnDataOpzioneDonna = New Global.System.Data.DataColumn("DataOpzioneDonna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataOpzioneDonna)
            Me.columnDataInizioUsoEmolumenti = New Global.System.Data.DataColumn("DataInizioUsoEmolumenti", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInizioUsoEmolumenti)
            Me.columnPercPensRet92 = New Global.System.Data.DataColumn("PercPensRet92", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensRet92)
            Me.columnPercPensRet95 = New Global.System.Data.DataColumn("PercPensRet95", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensRet95)
            Me.columnPercPensRetFine2011 = New Global.System.Data.DataColumn("PercPensRetFine2011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensRetFine2011)
            Me.columnPercPensFineRetributivo = New Global.System.Data.DataColumn("PercPensFineRetributivo", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensFineRetributivo)
            Me.columnPercPensTotRetFin = New Global.System.Data.DataColumn("PercPensTotRetFin", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercPensTotRetFin)
            Me.columnDiffPercPensFinRet_92 = New Global.System.Data.DataColumn("DiffPercPensFinRet_92", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffPercPensFinRet_92)
            Me.columnDiffPercPensTotRetFin_2011 = New Global.System.Data.DataColumn("DiffPercPensTotRetFin_2011", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiffPercPensTotRetFin_2011)
            Me.columnPercContrib = New Global.System.Data.DataColumn("PercContrib", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercContrib)
            Me.columnSpiega = New Global.System.Data.DataColumn("Spiega", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpiega)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DatiCalcolatiKey1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende}, false))
            Me.columnCodiceDipende.Unique = true
            Me.columnBakDataContributivo.Caption = "DataInizioContributivo"
            Me.columnAnniDiRuolo.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniDiBuonuscita.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniPensioneFineAnno.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiPensioneFineAnno.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniPensione.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiPensione.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniPensione92.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiPensione92.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnnida92.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiDa92.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiUtiliRateo96.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniPensione95.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiPensione2011.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniPensioneFineRetributivo.Caption = "AnniPensioneCessazione"
            Me.columnMesiPensioneFineRetributivo.Caption = "MesiPensioneCessazione"
            Me.columnAnniPensioneInizioRuolo.DefaultValue = CType(CType(0,Decimal),Decimal)
            Me.columnMesiPensioneInizioRuolo.DefaultValue = CType("0",String)
            Me.columnEtaMesiPensione.DefaultValue = CType(CType(0,Short),Short)
            Me.columnAnniPartTime.DefaultValue = CType(CType(0,Short),Short)
            Me.columnMesiPartTime.DefaultValue = CType(CType(0,Short),Short)
            Me.columnDataFigurativaInizioPreruolo.Caption = "Data Figurativa Inizio Preruolo"
            Me.columnDataPensioneDufficio.Caption = "Data Pensione D'Ufficio"
            Me.columnDataCompimento65Anni.Caption = "Data Compimento 65 Anni"
            Me.columnDataPensioneQuota102.Caption = "DataPensioneQuota100"
            Me.columnDataInizioUsoEmolumenti.DefaultValue = CType(columnDataInizioUsoEmolumenti_defaultValue,Date)
            Me.columnPercPensRet92.DefaultValue = CType(0!,Single)
            Me.columnPercPensRet95.DefaultValue = CType(0!,Single)
            Me.columnPercPensFineRetributivo.Caption = "PercPensTotRetFin"
            Me.columnDiffPercPensFinRet_92.ReadOnly = true
            Me.columnDiffPercPensFinRet_92.DefaultValue = CType(0!,Single)
            Me.columnDiffPercPensTotRetFin_2011.ReadOnly = true
            Me.columnDiffPercPensTotRetFin_2011.DefaultValue = CType(0!,Single)
            Me.columnPercContrib.DefaultValue = CType(0!,Single)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDatiCalcolatiRow() As DatiCalcolatiRow
            Return CType(Me.NewRow,DatiCalcolatiRow)
        End Function
        
    End Class
    
End Class
