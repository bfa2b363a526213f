Option Strict Off
Option Explicit On

Partial Public Class DtsCarriera
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiCarrieraDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiCarrieraRow)
        
        Private columnCodiceDipende As Global.System.Data.DataColumn
        
        Private columnDataCorrente As Global.System.Data.DataColumn
        
        Private columnCodiceMotivazione As Global.System.Data.DataColumn
        
        Private columnMansioneStipendio As Global.System.Data.DataColumn
        
        Private columnMansioneFunzione As Global.System.Data.DataColumn
        
        Private columnNomeClasseStip As Global.System.Data.DataColumn
        
        Private columnAnnoClasseStip As Global.System.Data.DataColumn
        
        Private columnScattoStip As Global.System.Data.DataColumn
        
        Private columnLivelloStipendio As Global.System.Data.DataColumn
        
        Private columnLivelloFunzione As Global.System.Data.DataColumn
        
        Private columnAnniTotali As Global.System.Data.DataColumn
        
        Private columnMesiTotali As Global.System.Data.DataColumn
        
        Private columnAnniEconomici As Global.System.Data.DataColumn
        
        Private columnMesiEconomici As Global.System.Data.DataColumn
        
        Private columnMesiGiuridici As Global.System.Data.DataColumn
        
        Private columnMesiFunzione As Global.System.Data.DataColumn
        
        Private columnOreFatte As Global.System.Data.DataColumn
        
        Private columnOreMansione As Global.System.Data.DataColumn
        
        Private columnOreAggiuntive As Global.System.Data.DataColumn
        
        Private columnRapportoOre As Global.System.Data.DataColumn
        
        Private columnNomeMansione As Global.System.Data.DataColumn
        
        Private columnImportoAdPersonam As Global.System.Data.DataColumn
        
        Private columnImportoAggiuntivoPensione As Global.System.Data.DataColumn
        
        Private columnImportoAggiuntivoTFS_TFR As Global.System.Data.DataColumn
        
        Private columnMotivazione As Global.System.Data.DataColumn
        
        Private columnC_NomeMotivazione As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniTotaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniTotali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiTotaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiTotali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AnniEconomiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnniEconomici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiEconomiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiEconomici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiGiuridiciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiGiuridici
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiFunzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiFunzione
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
        Public ReadOnly Property OreMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOreMansione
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
        Public ReadOnly Property RapportoOreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRapportoOre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NomeMansioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomeMansione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property ImportoAdPersonamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoAdPersonam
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
        Public ReadOnly Property ImportoAggiuntivoTFS_TFRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoAggiuntivoTFS_TFR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivazione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property C_NomeMotivazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NomeMotivazione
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiCarrieraRow
            Get
                Return CType(Me.Rows(index),DatiCarrieraRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCarrieraRowChanging As DatiCarrieraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCarrieraRowChanged As DatiCarrieraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCarrieraRowDeleting As DatiCarrieraRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event DatiCarrieraRowDeleted As DatiCarrieraRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddDatiCarrieraRow(ByVal row As DatiCarrieraRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDatiCarrieraRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal parentTabMotivazione_ArchivioRowByMotivazione_DatiCarriera As TabMotivazione_ArchivioRow,  _
                    ByVal MansioneStipendio As Integer,  _
                    ByVal MansioneFunzione As Integer,  _
                    ByVal NomeClasseStip As String,  _
                    ByVal AnnoClasseStip As Integer,  _
                    ByVal ScattoStip As Integer,  _
                    ByVal LivelloStipendio As Integer,  _
                    ByVal LivelloFunzione As Integer,  _
                    ByVal AnniTotali As Integer,  _
                    ByVal MesiTotali As Integer,  _
                    ByVal AnniEconomici As Integer,  _
                    ByVal MesiEconomici As Integer,  _
                    ByVal MesiGiuridici As Integer,  _
                    ByVal MesiFunzione As Integer,  _
                    ByVal OreFatte As Integer,  _
                    ByVal OreMansione As Integer,  _
                    ByVal OreAggiuntive As Integer,  _
                    ByVal RapportoOre As Integer,  _
                    ByVal NomeMansione As String,  _
                    ByVal ImportoAdPersonam As Decimal,  _
                    ByVal ImportoAggiuntivoPensione As Decimal,  _
                    ByVal ImportoAggiuntivoTFS_TFR As Decimal,  _
                    ByVal Motivazione As String,  _
                    ByVal C_NomeMotivazione As String) As DatiCarrieraRow
            Dim rowDatiCarrieraRow As DatiCarrieraRow = CType(Me.NewRow,DatiCarrieraRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCorrente, Nothing, MansioneStipendio, MansioneFunzione, NomeClasseStip, AnnoClasseStip, ScattoStip, LivelloStipendio, LivelloFunzione, AnniTotali, MesiTotali, AnniEconomici, MesiEconomici, MesiGiuridici, MesiFunzione, OreFatte, OreMansione, OreAggiuntive, RapportoOre, NomeMansione, ImportoAdPersonam, ImportoAggiuntivoPensione, ImportoAggiuntivoTFS_TFR, Motivazione, C_NomeMotivazione}
            If (Not (parentTabMotivazione_ArchivioRowByMotivazione_DatiCarriera) Is Nothing) Then
                columnValuesArray(2) = parentTabMotivazione_ArchivioRowByMotivazione_DatiCarriera(0)
            End If
            rowDatiCarrieraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCarrieraRow)
            Return rowDatiCarrieraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddDatiCarrieraRow( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal parentTabMotivazione_ArchivioRowByMotivazione_DatiCarriera As TabMotivazione_ArchivioRow,  _
                    ByVal MansioneStipendio As Integer,  _
                    ByVal MansioneFunzione As Integer,  _
                    ByVal NomeClasseStip As String,  _
                    ByVal AnnoClasseStip As Integer,  _
                    ByVal ScattoStip As Integer,  _
                    ByVal LivelloStipendio As Integer,  _
                    ByVal LivelloFunzione As Integer,  _
                    ByVal AnniTotali As Integer,  _
                    ByVal MesiTotali As Integer,  _
                    ByVal AnniEconomici As Integer,  _
                    ByVal MesiEconomici As Integer,  _
                    ByVal MesiGiuridici As Integer,  _
                    ByVal MesiFunzione As Integer,  _
                    ByVal OreFatte As Integer,  _
                    ByVal OreMansione As Integer,  _
                    ByVal OreAggiuntive As Integer,  _
                    ByVal RapportoOre As Integer,  _
                    ByVal NomeMansione As String,  _
                    ByVal ImportoAdPersonam As Decimal,  _
                    ByVal ImportoAggiuntivoPensione As Decimal,  _
                    ByVal ImportoAggiuntivoTFS_TFR As Decimal,  _
                    ByVal Motivazione As String) As DatiCarrieraRow
            Dim rowDatiCarrieraRow As DatiCarrieraRow = CType(Me.NewRow,DatiCarrieraRow)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCorrente, Nothing, MansioneStipendio, MansioneFunzione, NomeClasseStip, AnnoClasseStip, ScattoStip, LivelloStipendio, LivelloFunzione, AnniTotali, MesiTotali, AnniEconomici, MesiEconomici, MesiGiuridici, MesiFunzione, OreFatte, OreMansione, OreAggiuntive, RapportoOre, NomeMansione, ImportoAdPersonam, ImportoAggiuntivoPensione, ImportoAggiuntivoTFS_TFR, Motivazione, Nothing}
            If (Not (parentTabMotivazione_ArchivioRowByMotivazione_DatiCarriera) Is Nothing) Then
                columnValuesArray(2) = parentTabMotivazione_ArchivioRowByMotivazione_DatiCarriera(0)
            End If
            rowDatiCarrieraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiCarrieraRow)
            Return rowDatiCarrieraRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodiceDipendeDataCorrenteCodiceMotivazione(ByVal CodiceDipende As String, ByVal DataCorrente As Date, ByVal CodiceMotivazione As Integer) As DatiCarrieraRow
            Return CType(Me.Rows.Find(New Object() {CodiceDipende, DataCorrente, CodiceMotivazione}),DatiCarrieraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiCarrieraDataTable = CType(MyBase.Clone,DatiCarrieraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiCarrieraDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnCodiceMotivazione = MyBase.Columns("CodiceMotivazione")
            Me.columnMansioneStipendio = MyBase.Columns("MansioneStipendio")
            Me.columnMansioneFunzione = MyBase.Columns("MansioneFunzione")
            Me.columnNomeClasseStip = MyBase.Columns("NomeClasseStip")
            Me.columnAnnoClasseStip = MyBase.Columns("AnnoClasseStip")
            Me.columnScattoStip = MyBase.Columns("ScattoStip")
            Me.columnLivelloStipendio = MyBase.Columns("LivelloStipendio")
            Me.columnLivelloFunzione = MyBase.Columns("LivelloFunzione")
            Me.columnAnniTotali = MyBase.Columns("AnniTotali")
            Me.columnMesiTotali = MyBase.Columns("MesiTotali")
            Me.columnAnniEconomici = MyBase.Columns("AnniEconomici")
            Me.columnMesiEconomici = MyBase.Columns("MesiEconomici")
            Me.columnMesiGiuridici = MyBase.Columns("MesiGiuridici")
            Me.columnMesiFunzione = MyBase.Columns("MesiFunzione")
            Me.columnOreFatte = MyBase.Columns("OreFatte")
            Me.columnOreMansione = MyBase.Columns("OreMansione")
            Me.columnOreAggiuntive = MyBase.Columns("OreAggiuntive")
            Me.columnRapportoOre = MyBase.Columns("RapportoOre")
            Me.columnNomeMansione = MyBase.Columns("NomeMansione")
            Me.columnImportoAdPersonam = MyBase.Columns("ImportoAdPersonam")
            Me.columnImportoAggiuntivoPensione = MyBase.Columns("ImportoAggiuntivoPensione")
            Me.columnImportoAggiuntivoTFS_TFR = MyBase.Columns("ImportoAggiuntivoTFS_TFR")
            Me.columnMotivazione = MyBase.Columns("Motivazione")
            Me.columnC_NomeMotivazione = MyBase.Columns("C_NomeMotivazione")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnCodiceMotivazione = New Global.System.Data.DataColumn("CodiceMotivazione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMotivazione)
            Me.columnMansioneStipendio = New Global.System.Data.DataColumn("MansioneStipendio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansioneStipendio)
            Me.columnMansioneFunzione = New Global.System.Data.DataColumn("MansioneFunzione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMansioneFunzione)
            Me.columnNomeClasseStip = New Global.System.Data.DataColumn("NomeClasseStip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseStip)
            Me.columnAnnoClasseStip = New Global.System.Data.DataColumn("AnnoClasseStip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseStip)
            Me.columnScattoStip = New Global.System.Data.DataColumn("ScattoStip", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScattoStip)
            Me.columnLivelloStipendio = New Global.System.Data.DataColumn("LivelloStipendio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloStipendio)
            Me.columnLivelloFunzione = New Global.System.Data.DataColumn("LivelloFunzione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLivelloFunzione)
            Me.columnAnniTotali = New Global.System.Data.DataColumn("AnniTotali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniTotali)
            Me.columnMesiTotali = New Global.System.Data.DataColumn("MesiTotali", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiTotali)
            Me.columnAnniEconomici = New Global.System.Data.DataColumn("AnniEconomici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniEconomici)
            Me.columnMesiEconomici = New Global.System.Data.DataColumn("MesiEconomici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiEconomici)
            Me.columnMesiGiuridici = New Global.System.Data.DataColumn("MesiGiuridici", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiGiuridici)
            Me.columnMesiFunzione = New Global.System.Data.DataColumn("MesiFunzione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiFunzione)
            Me.columnOreFatte = New Global.System.Data.DataColumn("OreFatte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreFatte)
            Me.columnOreMansione = New Global.System.Data.DataColumn("OreMansione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreMansione)
            Me.columnOreAggiuntive = New Global.System.Data.DataColumn("OreAggiuntive", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiuntive)
            Me.columnRapportoOre = New Global.System.Data.DataColumn("RapportoOre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRapportoOre)
            Me.columnNomeMansione = New Global.System.Data.DataColumn("NomeMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMansione)
            Me.columnImportoAdPersonam = New Global.System.Data.DataColumn("ImportoAdPersonam", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAdPersonam)
            Me.columnImportoAggiuntivoPensione = New Global.System.Data.DataColumn("ImportoAggiuntivoPensione", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoPensione)
            Me.columnImportoAggiuntivoTFS_TFR = New Global.System.Data.DataColumn("ImportoAggiuntivoTFS_TFR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoAggiuntivoTFS_TFR)
            Me.columnMotivazione = New Global.System.Data.DataColumn("Motivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivazione)
            Me.columnC_NomeMotivazione = New Global.System.Data.DataColumn("C_NomeMotivazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMotivazione)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodiceDipende, Me.columnDataCorrente, Me.columnCodiceMotivazione}, true))
            Me.columnCodiceDipende.AllowDBNull = false
            Me.columnCodiceDipende.MaxLength = 10
            Me.columnDataCorrente.AllowDBNull = false
            Me.columnDataCorrente.Caption = "Data Corrente"
            Me.columnCodiceMotivazione.AllowDBNull = false
            Me.columnCodiceMotivazione.Caption = "Codice Motivazione"
            Me.columnMansioneStipendio.Caption = "Mansione Stipendio"
            Me.columnMansioneFunzione.Caption = "Mansione Funzione"
            Me.columnAnnoClasseStip.Caption = "Classe"
            Me.columnScattoStip.Caption = "Posizione Stipendio"
            Me.columnScattoStip.DefaultValue = CType(0,Integer)
            Me.columnLivelloFunzione.Caption = "Livello Funzione"
            Me.columnAnniTotali.Caption = "Anni Totali"
            Me.columnAnniTotali.DefaultValue = CType(0,Integer)
            Me.columnMesiTotali.Caption = "Mesi Totali"
            Me.columnMesiTotali.DefaultValue = CType(0,Integer)
            Me.columnAnniEconomici.DefaultValue = CType(0,Integer)
            Me.columnMesiEconomici.DefaultValue = CType(0,Integer)
            Me.columnMesiGiuridici.DefaultValue = CType(0,Integer)
            Me.columnMesiFunzione.DefaultValue = CType(0,Integer)
            Me.columnRapportoOre.DefaultValue = CType(1,Integer)
            Me.columnNomeMansione.MaxLength = 30
            Me.columnImportoAdPersonam.DefaultValue = CType(0,Decimal)
            Me.columnImportoAggiuntivoPensione.DefaultValue = CType(0,Decimal)
            Me.columnImportoAggiuntivoTFS_TFR.DefaultValue = CType(0,Decimal)
            Me.columnMotivazione.ReadOnly = true
            Me.columnMotivazione.MaxLength = 60
            Me.columnC_NomeMotivazione.ReadOnly = true
            Me.columnC_NomeMotivazione.Caption = "Motivazione"
            Me.columnC_NomeMotivazione.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewDatiCarrieraRow() As DatiCarrieraRow
            Return CType(Me.NewRow,DatiCarrieraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiCarrieraRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiCarrieraRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.C_NomeMotivazioneColumn.Expression = "Parent(Motivazione_DatiCarriera).NomeMotivazione"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DatiCarrieraRowChangedEvent) Is Nothing) Then
                RaiseEvent DatiCarrieraRowChanged(Me, New DatiCarrieraRowChangeEvent(CType(e.Row,DatiCarrieraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DatiCarrieraRowChangingEvent) Is Nothing) Then
                RaiseEvent DatiCarrieraRowChanging(Me, New DatiCarrieraRowChangeEvent(CType(e.Row,DatiCarrieraRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DatiCarrieraRowDeletedEvent) Is Nothing) Then
                RaiseEvent DatiCarrieraRowDeleted(Me, New DatiCarrieraRowChangeEvent(CType(e.Row,DatiCarrieraRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
