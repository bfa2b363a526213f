Option Strict Off
Option Explicit On

Partial Public Class DtsInquadramenti
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Inquadro96DataTable
        Inherits Global.System.Data.TypedTableBase(Of Inquadro96Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StipTot96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnStipTot96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AdPersonaAnnualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersonaAnnuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property AdPersonaMensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdPersonaMensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Incremento96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncremento96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiMaturati96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMaturati96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiComplessivi96Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiComplessivi96
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Rateo96AnnualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateo96Annuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Rateo96MensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateo96Mensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Rateo97AnnualeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateo97Annuale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Rateo97MensileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateo97Mensile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Incremento97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncremento97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiMaturati97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiMaturati97
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MesiComplessivi97Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesiComplessivi97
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Inquadro96Row
            Get
                Return CType(Me.Rows(index),Inquadro96Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Inquadro96RowChanging As Inquadro96RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Inquadro96RowChanged As Inquadro96RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Inquadro96RowDeleting As Inquadro96RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event Inquadro96RowDeleted As Inquadro96RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddInquadro96Row(ByVal row As Inquadro96Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddInquadro96Row( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal CodiceMansione As String,  _
                    ByVal NomeMansione As String,  _
                    ByVal AnniGiuridEcon As Short,  _
                    ByVal MesiGiuridEcon As Short,  _
                    ByVal AnniSoloEcon As Short,  _
                    ByVal MesiSoloEcon As Short,  _
                    ByVal AnniComplessivi As Short,  _
                    ByVal MesiComplessivi As Short,  _
                    ByVal Anni95 As Short,  _
                    ByVal Scatti95 As Short,  _
                    ByVal Classe96 As Short,  _
                    ByVal AnnoClasse96Assegnata As String,  _
                    ByVal NomeClasse96Assegnata As String,  _
                    ByVal AnniNellaClasse As Short,  _
                    ByVal AnniMancanti As Short,  _
                    ByVal OreAggiornamento As Short,  _
                    ByVal DataProssimoCambio As Date,  _
                    ByVal ClasseSuccessiva As Short,  _
                    ByVal AnnoClasseSuccessivaAssegnata As Short,  _
                    ByVal NomeClasseSuccessivaAssegnata As String,  _
                    ByVal Stip95 As Decimal,  _
                    ByVal Funz95 As Decimal,  _
                    ByVal Aumenti95 As Decimal,  _
                    ByVal StipTot95 As Decimal,  _
                    ByVal Stip96 As Decimal,  _
                    ByVal StipTot96 As Decimal,  _
                    ByVal AdPersonaAnnuale As Decimal,  _
                    ByVal AdPersonaMensile As Decimal,  _
                    ByVal Incremento96 As Decimal,  _
                    ByVal MesiMaturati96 As Short,  _
                    ByVal MesiComplessivi96 As Short,  _
                    ByVal Rateo96Annuale As Decimal,  _
                    ByVal Rateo96Mensile As Decimal,  _
                    ByVal Rateo97Annuale As Decimal,  _
                    ByVal Rateo97Mensile As Decimal,  _
                    ByVal Incremento97 As Decimal,  _
                    ByVal MesiMaturati97 As Short,  _
                    ByVal MesiComplessivi97 As Short) As Inquadro96Row
            Dim rowInquadro96Row As Inquadro96Row = CType(Me.NewRow,Inquadro96Row)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCorrente, CodiceMansione, NomeMansione, AnniGiuridEcon, MesiGiuridEcon, AnniSoloEcon, MesiSoloEcon, AnniComplessivi, MesiComplessivi, Anni95, Scatti95, Classe96, AnnoClasse96Assegnata, NomeClasse96Assegnata, AnniNellaClasse, AnniMancanti, OreAggiornamento, DataProssimoCambio, ClasseSuccessiva, AnnoClasseSuccessivaAssegnata, NomeClasseSuccessivaAssegnata, Stip95, Funz95, Aumenti95, StipTot95, Stip96, StipTot96, AdPersonaAnnuale, AdPersonaMensile, Incremento96, MesiMaturati96, MesiComplessivi96, Rateo96Annuale, Rateo96Mensile, Rateo97Annuale, Rateo97Mensile, Incremento97, MesiMaturati97, MesiComplessivi97}
            rowInquadro96Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowInquadro96Row)
            Return rowInquadro96Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddInquadro96Row( _
                    ByVal CodiceDipende As String,  _
                    ByVal DataCorrente As Date,  _
                    ByVal CodiceMansione As String,  _
                    ByVal NomeMansione As String,  _
                    ByVal AnniGiuridEcon As Short,  _
                    ByVal MesiGiuridEcon As Short,  _
                    ByVal AnniSoloEcon As Short,  _
                    ByVal MesiSoloEcon As Short,  _
                    ByVal AnniComplessivi As Short,  _
                    ByVal MesiComplessivi As Short,  _
                    ByVal Anni95 As Short,  _
                    ByVal Scatti95 As Short,  _
                    ByVal Classe96 As Short,  _
                    ByVal AnnoClasse96Assegnata As String,  _
                    ByVal NomeClasse96Assegnata As String,  _
                    ByVal AnniNellaClasse As Short,  _
                    ByVal AnniMancanti As Short,  _
                    ByVal OreAggiornamento As Short,  _
                    ByVal DataProssimoCambio As Date,  _
                    ByVal ClasseSuccessiva As Short,  _
                    ByVal AnnoClasseSuccessivaAssegnata As Short,  _
                    ByVal NomeClasseSuccessivaAssegnata As String,  _
                    ByVal Stip95 As Decimal,  _
                    ByVal Funz95 As Decimal,  _
                    ByVal Aumenti95 As Decimal,  _
                    ByVal StipTot95 As Decimal,  _
                    ByVal Stip96 As Decimal,  _
                    ByVal StipTot96 As Decimal,  _
                    ByVal AdPersonaAnnuale As Decimal,  _
                    ByVal Incremento96 As Decimal,  _
                    ByVal MesiMaturati96 As Short,  _
                    ByVal MesiComplessivi96 As Short,  _
                    ByVal Rateo96Annuale As Decimal,  _
                    ByVal Rateo97Annuale As Decimal,  _
                    ByVal Incremento97 As Decimal,  _
                    ByVal MesiMaturati97 As Short,  _
                    ByVal MesiComplessivi97 As Short) As Inquadro96Row
            Dim rowInquadro96Row As Inquadro96Row = CType(Me.NewRow,Inquadro96Row)
            Dim columnValuesArray() As Object = New Object() {CodiceDipende, DataCorrente, CodiceMansione, NomeMansione, AnniGiuridEcon, MesiGiuridEcon, AnniSoloEcon, MesiSoloEcon, AnniComplessivi, MesiComplessivi, Anni95, Scatti95, Classe96, AnnoClasse96Assegnata, NomeClasse96Assegnata, AnniNellaClasse, AnniMancanti, OreAggiornamento, DataProssimoCambio, ClasseSuccessiva, AnnoClasseSuccessivaAssegnata, NomeClasseSuccessivaAssegnata, Stip95, Funz95, Aumenti95, StipTot95, Stip96, StipTot96, AdPersonaAnnuale, Nothing, Incremento96, MesiMaturati96, MesiComplessivi96, Rateo96Annuale, Nothing, Rateo97Annuale, Nothing, Incremento97, MesiMaturati97, MesiComplessivi97}
            rowInquadro96Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowInquadro96Row)
            Return rowInquadro96Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Inquadro96DataTable = CType(MyBase.Clone,Inquadro96DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Inquadro96DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceDipende = MyBase.Columns("CodiceDipende")
            Me.columnDataCorrente = MyBase.Columns("DataCorrente")
            Me.columnCodiceMansione = MyBase.Columns("CodiceMansione")
            Me.columnNomeMansione = MyBase.Columns("NomeMansione")
            Me.columnAnniGiuridEcon = MyBase.Columns("AnniGiuridEcon")
            Me.columnMesiGiuridEcon = MyBase.Columns("MesiGiuridEcon")
            Me.columnAnniSoloEcon = MyBase.Columns("AnniSoloEcon")
            Me.columnMesiSoloEcon = MyBase.Columns("MesiSoloEcon")
            Me.columnAnniComplessivi = MyBase.Columns("AnniComplessivi")
            Me.columnMesiComplessivi = MyBase.Columns("MesiComplessivi")
            Me.columnAnni95 = MyBase.Columns("Anni95")
            Me.columnScatti95 = MyBase.Columns("Scatti95")
            Me.columnClasse96 = MyBase.Columns("Classe96")
            Me.columnAnnoClasse96Assegnata = MyBase.Columns("AnnoClasse96Assegnata")
            Me.columnNomeClasse96Assegnata = MyBase.Columns("NomeClasse96Assegnata")
            Me.columnAnniNellaClasse = MyBase.Columns("AnniNellaClasse")
            Me.columnAnniMancanti = MyBase.Columns("AnniMancanti")
            Me.columnOreAggiornamento = MyBase.Columns("OreAggiornamento")
            Me.columnDataProssimoCambio = MyBase.Columns("DataProssimoCambio")
            Me.columnClasseSuccessiva = MyBase.Columns("ClasseSuccessiva")
            Me.columnAnnoClasseSuccessivaAssegnata = MyBase.Columns("AnnoClasseSuccessivaAssegnata")
            Me.columnNomeClasseSuccessivaAssegnata = MyBase.Columns("NomeClasseSuccessivaAssegnata")
            Me.columnStip95 = MyBase.Columns("Stip95")
            Me.columnFunz95 = MyBase.Columns("Funz95")
            Me.columnAumenti95 = MyBase.Columns("Aumenti95")
            Me.columnStipTot95 = MyBase.Columns("StipTot95")
            Me.columnStip96 = MyBase.Columns("Stip96")
            Me.columnStipTot96 = MyBase.Columns("StipTot96")
            Me.columnAdPersonaAnnuale = MyBase.Columns("AdPersonaAnnuale")
            Me.columnAdPersonaMensile = MyBase.Columns("AdPersonaMensile")
            Me.columnIncremento96 = MyBase.Columns("Incremento96")
            Me.columnMesiMaturati96 = MyBase.Columns("MesiMaturati96")
            Me.columnMesiComplessivi96 = MyBase.Columns("MesiComplessivi96")
            Me.columnRateo96Annuale = MyBase.Columns("Rateo96Annuale")
            Me.columnRateo96Mensile = MyBase.Columns("Rateo96Mensile")
            Me.columnRateo97Annuale = MyBase.Columns("Rateo97Annuale")
            Me.columnRateo97Mensile = MyBase.Columns("Rateo97Mensile")
            Me.columnIncremento97 = MyBase.Columns("Incremento97")
            Me.columnMesiMaturati97 = MyBase.Columns("MesiMaturati97")
            Me.columnMesiComplessivi97 = MyBase.Columns("MesiComplessivi97")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceDipende = New Global.System.Data.DataColumn("CodiceDipende", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceDipende)
            Me.columnDataCorrente = New Global.System.Data.DataColumn("DataCorrente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataCorrente)
            Me.columnCodiceMansione = New Global.System.Data.DataColumn("CodiceMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMansione)
            Me.columnNomeMansione = New Global.System.Data.DataColumn("NomeMansione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeMansione)
            Me.columnAnniGiuridEcon = New Global.System.Data.DataColumn("AnniGiuridEcon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniGiuridEcon)
            Me.columnMesiGiuridEcon = New Global.System.Data.DataColumn("MesiGiuridEcon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiGiuridEcon)
            Me.columnAnniSoloEcon = New Global.System.Data.DataColumn("AnniSoloEcon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniSoloEcon)
            Me.columnMesiSoloEcon = New Global.System.Data.DataColumn("MesiSoloEcon", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiSoloEcon)
            Me.columnAnniComplessivi = New Global.System.Data.DataColumn("AnniComplessivi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniComplessivi)
            Me.columnMesiComplessivi = New Global.System.Data.DataColumn("MesiComplessivi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi)
            Me.columnAnni95 = New Global.System.Data.DataColumn("Anni95", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnni95)
            Me.columnScatti95 = New Global.System.Data.DataColumn("Scatti95", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScatti95)
            Me.columnClasse96 = New Global.System.Data.DataColumn("Classe96", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasse96)
            Me.columnAnnoClasse96Assegnata = New Global.System.Data.DataColumn("AnnoClasse96Assegnata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasse96Assegnata)
            Me.columnNomeClasse96Assegnata = New Global.System.Data.DataColumn("NomeClasse96Assegnata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasse96Assegnata)
            Me.columnAnniNellaClasse = New Global.System.Data.DataColumn("AnniNellaClasse", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniNellaClasse)
            Me.columnAnniMancanti = New Global.System.Data.DataColumn("AnniMancanti", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnniMancanti)
            Me.columnOreAggiornamento = New Global.System.Data.DataColumn("OreAggiornamento", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOreAggiornamento)
            Me.columnDataProssimoCambio = New Global.System.Data.DataColumn("DataProssimoCambio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataProssimoCambio)
            Me.columnClasseSuccessiva = New Global.System.Data.DataColumn("ClasseSuccessiva", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClasseSuccessiva)
            Me.columnAnnoClasseSuccessivaAssegnata = New Global.System.Data.DataColumn("AnnoClasseSuccessivaAssegnata", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnnoClasseSuccessivaAssegnata)
            Me.columnNomeClasseSuccessivaAssegnata = New Global.System.Data.DataColumn("NomeClasseSuccessivaAssegnata", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomeClasseSuccessivaAssegnata)
            Me.columnStip95 = New Global.System.Data.DataColumn("Stip95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStip95)
            Me.columnFunz95 = New Global.System.Data.DataColumn("Funz95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFunz95)
            Me.columnAumenti95 = New Global.System.Data.DataColumn("Aumenti95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAumenti95)
            Me.columnStipTot95 = New Global.System.Data.DataColumn("StipTot95", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipTot95)
            Me.columnStip96 = New Global.System.Data.DataColumn("Stip96", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStip96)
            Me.columnStipTot96 = New Global.System.Data.DataColumn("StipTot96", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStipTot96)
            Me.columnAdPersonaAnnuale = New Global.System.Data.DataColumn("AdPersonaAnnuale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonaAnnuale)
            Me.columnAdPersonaMensile = New Global.System.Data.DataColumn("AdPersonaMensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdPersonaMensile)
            Me.columnIncremento96 = New Global.System.Data.DataColumn("Incremento96", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncremento96)
            Me.columnMesiMaturati96 = New Global.System.Data.DataColumn("MesiMaturati96", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMaturati96)
            Me.columnMesiComplessivi96 = New Global.System.Data.DataColumn("MesiComplessivi96", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi96)
            Me.columnRateo96Annuale = New Global.System.Data.DataColumn("Rateo96Annuale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateo96Annuale)
            Me.columnRateo96Mensile = New Global.System.Data.DataColumn("Rateo96Mensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateo96Mensile)
            Me.columnRateo97Annuale = New Global.System.Data.DataColumn("Rateo97Annuale", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateo97Annuale)
            Me.columnRateo97Mensile = New Global.System.Data.DataColumn("Rateo97Mensile", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateo97Mensile)
            Me.columnIncremento97 = New Global.System.Data.DataColumn("Incremento97", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncremento97)
            Me.columnMesiMaturati97 = New Global.System.Data.DataColumn("MesiMaturati97", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiMaturati97)
            Me.columnMesiComplessivi97 = New Global.System.Data.DataColumn("MesiComplessivi97", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesiComplessivi97)
            Me.columnCodiceMansione.MaxLength = 3
            Me.columnNomeMansione.MaxLength = 60
            Me.columnAnnoClasse96Assegnata.MaxLength = 10
            Me.columnNomeClasseSuccessivaAssegnata.MaxLength = 10
            Me.columnAdPersonaAnnuale.DefaultValue = CType(0,Decimal)
            Me.columnAdPersonaMensile.ReadOnly = true
            Me.columnRateo96Annuale.DefaultValue = CType(0,Decimal)
            Me.columnRateo96Mensile.ReadOnly = true
            Me.columnRateo97Annuale.DefaultValue = CType(0,Decimal)
            Me.columnRateo97Mensile.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function NewInquadro96Row() As Inquadro96Row
            Return CType(Me.NewRow,Inquadro96Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Inquadro96Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Inquadro96Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitExpressions()
            Me.AdPersonaMensileColumn.Expression = "AdPersonaAnnuale/12"
            Me.Rateo96MensileColumn.Expression = "Rateo96Annuale/12"
            Me.Rateo97MensileColumn.Expression = "Rateo97Annuale/12"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Inquadro96RowChanged(Me, New Inquadro96RowChangeEvent(CType(e.Row,Inquadro96Row), e.Action))
        End Sub
        
    End Class
    
End Class
